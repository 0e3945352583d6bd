<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class empVamPerson
    Inherits clsForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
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
        Me.grd = New Component_Library.DataGridControl
        Me.DataGridTableStyleControl5 = New Component_Library.DataGridTableStyleControl
        Me.colVCode = New Component_Library.DataGridRowSelectedColumnControl
        Me.colVName = New Component_Library.DataGridRowSelectedColumnControl
        Me.colPCode = New Component_Library.DataGridRowSelectedColumnControl
        Me.colPName = New Component_Library.DataGridRowSelectedColumnControl
        Me.colYear = New Component_Library.DataGridRowSelectedColumnControl
        Me.colMon = New Component_Library.DataGridRowSelectedColumnControl
        Me.colMab = New Component_Library.DataGridRowSelectedColumnControl
        Me.colEtmam = New Component_Library.DataGridRowSelectedBoolColumn
        Me.DataGridTableStyleControl1 = New Component_Library.DataGridTableStyleControl
        Me.colRadif = New Component_Library.DataGridRowSelectedColumnControl
        Me.colDate = New Component_Library.DataGridRowSelectedColumnControl
        Me.colDateP = New Component_Library.DataGridRowSelectedColumnControl
        Me.colMab2 = New Component_Library.DataGridRowSelectedColumnControl
        Me.btnEdit = New Component_Library.MaskButton
        Me.btnDelete = New Component_Library.MaskButton
        Me.btnAdd = New Component_Library.MaskButton
        Me.lblTitle = New Component_Library.CustomLabel
        Me.pnlVamPerson = New System.Windows.Forms.Panel
        Me.txtVCode = New Component_Library.PopupComboBox
        Me.txtVName = New System.Windows.Forms.Label
        Me.lbl = New System.Windows.Forms.Label
        Me.txtPCode = New Component_Library.PopupComboBox
        Me.txtPName = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.btnEditMab = New Component_Library.MaskButton
        Me.btnAddMab = New Component_Library.MaskButton
        CType(Me.grd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlVamPerson.SuspendLayout()
        Me.SuspendLayout()
        '
        'grd
        '
        Me.grd.AlternatingBackColor = System.Drawing.Color.OldLace
        Me.grd.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.grd.BackColor = System.Drawing.Color.OldLace
        Me.grd.BackgroundColor = System.Drawing.Color.LightGray
        Me.grd.CaptionBackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(26, Byte), Integer))
        Me.grd.CaptionForeColor = System.Drawing.Color.White
        Me.grd.CaptionText = "وام پرسنل"
        Me.grd.ColumnResize = Component_Library.DataGridAntEvent.Resize
        Me.grd.DataMember = ""
        Me.grd.FlatMode = True
        Me.grd.ForeColor = System.Drawing.Color.FromArgb(CType(CType(156, Byte), Integer), CType(CType(86, Byte), Integer), CType(CType(84, Byte), Integer))
        Me.grd.GridLineColor = System.Drawing.Color.Tan
        Me.grd.HeaderBackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.grd.HeaderForeColor = System.Drawing.Color.White
        Me.grd.LinkColor = System.Drawing.Color.Navy
        Me.grd.Location = New System.Drawing.Point(9, 97)
        Me.grd.MoveWithEnter = False
        Me.grd.Name = "grd"
        Me.grd.ReadOnly = True
        Me.grd.RowHeaderWidth = 16
        Me.grd.SchemeColor = Component_Library.DataGridControl.Scheme.Olive
        Me.grd.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(173, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.grd.SelectionForeColor = System.Drawing.Color.BlanchedAlmond
        Me.grd.SetColumnSize = 0
        Me.grd.Size = New System.Drawing.Size(640, 260)
        Me.grd.TabIndex = 0
        Me.grd.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyleControl5, Me.DataGridTableStyleControl1})
        Me.grd.Tip = False
        '
        'DataGridTableStyleControl5
        '
        Me.DataGridTableStyleControl5.AlternatingBackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.DataGridTableStyleControl5.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.DataGridTableStyleControl5.DataGrid = Me.grd
        Me.DataGridTableStyleControl5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(104, Byte), Integer), CType(CType(13, Byte), Integer))
        Me.DataGridTableStyleControl5.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.colVCode, Me.colVName, Me.colPCode, Me.colPName, Me.colYear, Me.colMon, Me.colMab, Me.colEtmam})
        Me.DataGridTableStyleControl5.GridLineColor = System.Drawing.Color.Tan
        Me.DataGridTableStyleControl5.HeaderBackColor = System.Drawing.Color.FromArgb(CType(CType(148, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(18, Byte), Integer))
        Me.DataGridTableStyleControl5.HeaderForeColor = System.Drawing.Color.White
        Me.DataGridTableStyleControl5.RowHeaderWidth = 16
        Me.DataGridTableStyleControl5.SchemeColor = Component_Library.DataGridTableStyleControl.Scheme.Olive
        Me.DataGridTableStyleControl5.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(173, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.DataGridTableStyleControl5.SelectionForeColor = System.Drawing.Color.BlanchedAlmond
        '
        'colVCode
        '
        Me.colVCode.Format = ""
        Me.colVCode.FormatInfo = Nothing
        Me.colVCode.HeaderText = "کد وام"
        Me.colVCode.MappingName = "V_Code"
        Me.colVCode.Width = 75
        '
        'colVName
        '
        Me.colVName.Format = ""
        Me.colVName.FormatInfo = Nothing
        Me.colVName.HeaderText = "نام وام"
        Me.colVName.MappingName = "V_Name"
        Me.colVName.Width = 148
        '
        'colPCode
        '
        Me.colPCode.Format = ""
        Me.colPCode.FormatInfo = Nothing
        Me.colPCode.HeaderText = "کد پرسنل"
        Me.colPCode.MappingName = "P_Code"
        Me.colPCode.NullText = ""
        Me.colPCode.Width = 75
        '
        'colPName
        '
        Me.colPName.Format = ""
        Me.colPName.FormatInfo = Nothing
        Me.colPName.HeaderText = "نام خانوادگی و نام"
        Me.colPName.MappingName = "PName"
        Me.colPName.Width = 75
        '
        'colYear
        '
        Me.colYear.Format = ""
        Me.colYear.FormatInfo = Nothing
        Me.colYear.HeaderText = "سال"
        Me.colYear.MappingName = "Vam1_Year"
        Me.colYear.Width = 40
        '
        'colMon
        '
        Me.colMon.Format = ""
        Me.colMon.FormatInfo = Nothing
        Me.colMon.HeaderText = "ماه"
        Me.colMon.MappingName = "Vam1_Mon"
        Me.colMon.Width = 40
        '
        'colMab
        '
        Me.colMab.Format = "##,###.###"
        Me.colMab.FormatInfo = Nothing
        Me.colMab.HeaderText = "مبلغ قسط"
        Me.colMab.MappingName = "Vam1_MabKol"
        Me.colMab.NullText = ""
        Me.colMab.Width = 75
        '
        'colEtmam
        '
        Me.colEtmam.FalseValue = "0"
        Me.colEtmam.HeaderText = "اتمام وام"
        Me.colEtmam.MappingName = "Vam1_Etmam"
        Me.colEtmam.NullText = ""
        Me.colEtmam.TrueValue = "1"
        Me.colEtmam.Width = 75
        '
        'DataGridTableStyleControl1
        '
        Me.DataGridTableStyleControl1.AlternatingBackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.DataGridTableStyleControl1.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.DataGridTableStyleControl1.DataGrid = Me.grd
        Me.DataGridTableStyleControl1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(104, Byte), Integer), CType(CType(13, Byte), Integer))
        Me.DataGridTableStyleControl1.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.colRadif, Me.colDate, Me.colDateP, Me.colMab2})
        Me.DataGridTableStyleControl1.GridLineColor = System.Drawing.Color.Tan
        Me.DataGridTableStyleControl1.HeaderBackColor = System.Drawing.Color.FromArgb(CType(CType(148, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(18, Byte), Integer))
        Me.DataGridTableStyleControl1.HeaderForeColor = System.Drawing.Color.White
        Me.DataGridTableStyleControl1.RowHeaderWidth = 16
        Me.DataGridTableStyleControl1.SchemeColor = Component_Library.DataGridTableStyleControl.Scheme.Olive
        Me.DataGridTableStyleControl1.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(173, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.DataGridTableStyleControl1.SelectionForeColor = System.Drawing.Color.BlanchedAlmond
        '
        'colRadif
        '
        Me.colRadif.Format = ""
        Me.colRadif.FormatInfo = Nothing
        Me.colRadif.HeaderText = "ردیف"
        Me.colRadif.MappingName = "Vam2_Radif"
        Me.colRadif.Width = 75
        '
        'colDate
        '
        Me.colDate.Format = ""
        Me.colDate.FormatInfo = Nothing
        Me.colDate.HeaderText = "تاریخ قسط"
        Me.colDate.MappingName = "Vam2_Date"
        Me.colDate.NullText = ""
        Me.colDate.Width = 150
        '
        'colDateP
        '
        Me.colDateP.Format = ""
        Me.colDateP.FormatInfo = Nothing
        Me.colDateP.HeaderText = "تاریخ پرداخت"
        Me.colDateP.MappingName = "Vam2_DateP"
        Me.colDateP.NullText = ""
        Me.colDateP.Width = 150
        '
        'colMab2
        '
        Me.colMab2.Format = "###,###.###"
        Me.colMab2.FormatInfo = Nothing
        Me.colMab2.HeaderText = "مبلغ قسط"
        Me.colMab2.MappingName = "Vam2_Mab"
        Me.colMab2.NullText = ""
        Me.colMab2.Width = 200
        '
        'btnEdit
        '
        Me.btnEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEdit.AutoSize = True
        Me.btnEdit.BackColor = System.Drawing.Color.Salmon
        Me.btnEdit.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.btnEdit.Location = New System.Drawing.Point(398, 366)
        Me.btnEdit.MaskType = Component_Library.MaskButton.Type.Edit
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnEdit.SchemeColor = Component_Library.MaskButton.Scheme.Red
        Me.btnEdit.Size = New System.Drawing.Size(131, 24)
        Me.btnEdit.TabIndex = 2
        Me.btnEdit.Text = "ویرایش: Ctrl_Enter"
        Me.btnEdit.UseVisualStyleBackColor = False
        '
        'btnDelete
        '
        Me.btnDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDelete.AutoSize = True
        Me.btnDelete.BackColor = System.Drawing.Color.Salmon
        Me.btnDelete.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.btnDelete.Location = New System.Drawing.Point(263, 366)
        Me.btnDelete.MaskType = Component_Library.MaskButton.Type.Delete
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnDelete.SchemeColor = Component_Library.MaskButton.Scheme.Red
        Me.btnDelete.Size = New System.Drawing.Size(124, 24)
        Me.btnDelete.TabIndex = 3
        Me.btnDelete.Text = "حذف: Ctrl+Delete"
        Me.btnDelete.UseVisualStyleBackColor = False
        '
        'btnAdd
        '
        Me.btnAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAdd.AutoSize = True
        Me.btnAdd.BackColor = System.Drawing.Color.Salmon
        Me.btnAdd.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.btnAdd.Location = New System.Drawing.Point(538, 366)
        Me.btnAdd.MaskType = Component_Library.MaskButton.Type.Add
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnAdd.SchemeColor = Component_Library.MaskButton.Scheme.Red
        Me.btnAdd.Size = New System.Drawing.Size(111, 24)
        Me.btnAdd.TabIndex = 1
        Me.btnAdd.Text = "اضافه: Insert"
        Me.btnAdd.UseVisualStyleBackColor = False
        '
        'lblTitle
        '
        Me.lblTitle.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(211, Byte), Integer))
        Me.lblTitle.Color2 = System.Drawing.Color.Olive
        Me.lblTitle.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "tFont", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.lblTitle.DataBindings.Add(New System.Windows.Forms.Binding("TextAlign", My.MySettings.Default, "tAlign", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.lblTitle.DataBindings.Add(New System.Windows.Forms.Binding("Size", My.MySettings.Default, "tSize", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.lblTitle.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblTitle.Effect = Component_Library.CustomLabel.Effect3D.Carved
        Me.lblTitle.Font = My.MySettings.Default.tFont
        Me.lblTitle.ForeColor = System.Drawing.Color.OldLace
        Me.lblTitle.LinearGradient = Component_Library.CustomLabel.LinearGradients.Vertical
        Me.lblTitle.Location = New System.Drawing.Point(0, 0)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblTitle.Shadow = System.Drawing.Color.Black
        Me.lblTitle.Size = My.MySettings.Default.tSize
        Me.lblTitle.TabIndex = 72
        Me.lblTitle.Text = "وام پرسنل"
        Me.lblTitle.TextAlign = My.MySettings.Default.tAlign
        '
        'pnlVamPerson
        '
        Me.pnlVamPerson.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlVamPerson.Controls.Add(Me.txtVCode)
        Me.pnlVamPerson.Controls.Add(Me.txtVName)
        Me.pnlVamPerson.Controls.Add(Me.lbl)
        Me.pnlVamPerson.Controls.Add(Me.txtPCode)
        Me.pnlVamPerson.Controls.Add(Me.txtPName)
        Me.pnlVamPerson.Controls.Add(Me.Label1)
        Me.pnlVamPerson.Location = New System.Drawing.Point(9, 39)
        Me.pnlVamPerson.Name = "pnlVamPerson"
        Me.pnlVamPerson.Size = New System.Drawing.Size(639, 52)
        Me.pnlVamPerson.TabIndex = 73
        '
        'txtVCode
        '
        Me.txtVCode.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtVCode.FlatComboStyle = Component_Library.PopupComboBox.styles.FlatBlue
        Me.txtVCode.Location = New System.Drawing.Point(511, 17)
        Me.txtVCode.MaskType = Component_Library.MaskTextBox.Type.Digit
        Me.txtVCode.MaxLength = 2
        Me.txtVCode.MoveWithEnter = False
        Me.txtVCode.Name = "txtVCode"
        Me.txtVCode.ReadOnly = False
        Me.txtVCode.Size = New System.Drawing.Size(73, 24)
        Me.txtVCode.TabIndex = 164
        '
        'txtVName
        '
        Me.txtVName.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtVName.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.txtVName.Location = New System.Drawing.Point(345, 17)
        Me.txtVName.Name = "txtVName"
        Me.txtVName.Size = New System.Drawing.Size(164, 22)
        Me.txtVName.TabIndex = 165
        Me.txtVName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl
        '
        Me.lbl.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl.AutoSize = True
        Me.lbl.Location = New System.Drawing.Point(267, 22)
        Me.lbl.Name = "lbl"
        Me.lbl.Size = New System.Drawing.Size(61, 14)
        Me.lbl.TabIndex = 162
        Me.lbl.Text = "کد پرسنل:"
        Me.lbl.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtPCode
        '
        Me.txtPCode.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPCode.FlatComboStyle = Component_Library.PopupComboBox.styles.FlatBlue
        Me.txtPCode.Location = New System.Drawing.Point(190, 17)
        Me.txtPCode.MaskType = Component_Library.MaskTextBox.Type.Digit
        Me.txtPCode.MaxLength = 5
        Me.txtPCode.MoveWithEnter = False
        Me.txtPCode.Name = "txtPCode"
        Me.txtPCode.ReadOnly = False
        Me.txtPCode.Size = New System.Drawing.Size(73, 24)
        Me.txtPCode.TabIndex = 161
        '
        'txtPName
        '
        Me.txtPName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPName.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.txtPName.Location = New System.Drawing.Point(3, 17)
        Me.txtPName.Name = "txtPName"
        Me.txtPName.Size = New System.Drawing.Size(184, 22)
        Me.txtPName.TabIndex = 163
        Me.txtPName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(587, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(43, 14)
        Me.Label1.TabIndex = 160
        Me.Label1.Text = "کد وام:"
        '
        'btnEditMab
        '
        Me.btnEditMab.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEditMab.AutoSize = True
        Me.btnEditMab.BackColor = System.Drawing.Color.Salmon
        Me.btnEditMab.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.btnEditMab.Location = New System.Drawing.Point(522, 366)
        Me.btnEditMab.MaskType = Component_Library.MaskButton.Type.Edit
        Me.btnEditMab.Name = "btnEditMab"
        Me.btnEditMab.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnEditMab.SchemeColor = Component_Library.MaskButton.Scheme.Red
        Me.btnEditMab.Size = New System.Drawing.Size(126, 24)
        Me.btnEditMab.TabIndex = 74
        Me.btnEditMab.Text = "ویرایش: Ctrl_Enter"
        Me.btnEditMab.UseVisualStyleBackColor = False
        '
        'btnAddMab
        '
        Me.btnAddMab.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAddMab.AutoSize = True
        Me.btnAddMab.BackColor = System.Drawing.Color.Salmon
        Me.btnAddMab.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.btnAddMab.Location = New System.Drawing.Point(385, 366)
        Me.btnAddMab.MaskType = Component_Library.MaskButton.Type.Add
        Me.btnAddMab.Name = "btnAddMab"
        Me.btnAddMab.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnAddMab.SchemeColor = Component_Library.MaskButton.Scheme.Red
        Me.btnAddMab.Size = New System.Drawing.Size(111, 24)
        Me.btnAddMab.TabIndex = 75
        Me.btnAddMab.Text = "اضافه: Insert"
        Me.btnAddMab.UseVisualStyleBackColor = False
        '
        'empVamPerson
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(656, 402)
        Me.Controls.Add(Me.btnAddMab)
        Me.Controls.Add(Me.btnEditMab)
        Me.Controls.Add(Me.grd)
        Me.Controls.Add(Me.pnlVamPerson)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.btnEdit)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnAdd)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "xFont", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Font = My.MySettings.Default.xFont
        Me.KeyPreview = True
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(539, 436)
        Me.Name = "empVamPerson"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text = "وام پرسنل"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.grd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlVamPerson.ResumeLayout(False)
        Me.pnlVamPerson.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents grd As Component_Library.DataGridControl
    Friend WithEvents btnEdit As Component_Library.MaskButton
    Friend WithEvents btnDelete As Component_Library.MaskButton
    Friend WithEvents btnAdd As Component_Library.MaskButton
    Friend WithEvents lblTitle As Component_Library.CustomLabel
    Friend WithEvents pnlVamPerson As System.Windows.Forms.Panel
    Friend WithEvents DataGridTableStyleControl5 As Component_Library.DataGridTableStyleControl
    Friend WithEvents colPCode As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents colPName As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents colYear As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents colMon As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents colMab As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents txtVCode As Component_Library.PopupComboBox
    Friend WithEvents txtVName As System.Windows.Forms.Label
    Friend WithEvents lbl As System.Windows.Forms.Label
    Friend WithEvents txtPCode As Component_Library.PopupComboBox
    Friend WithEvents txtPName As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents colVCode As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents colVName As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents colEtmam As Component_Library.DataGridRowSelectedBoolColumn
    Friend WithEvents DataGridTableStyleControl1 As Component_Library.DataGridTableStyleControl
    Friend WithEvents colDate As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents colDateP As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents colMab2 As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents colRadif As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents btnEditMab As Component_Library.MaskButton
    Friend WithEvents btnAddMab As Component_Library.MaskButton
End Class
