<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class cbnGhest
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
        Me.stbFlag = New System.Windows.Forms.StatusBarPanel
        Me.StatusBarPanel1 = New System.Windows.Forms.StatusBarPanel
        Me.StatusBarPanel2 = New System.Windows.Forms.StatusBarPanel
        Me.StatusBarPanel3 = New System.Windows.Forms.StatusBarPanel
        Me.lblSpace1 = New System.Windows.Forms.Label
        Me.StatusBar = New System.Windows.Forms.StatusBar
        Me.lblSum = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.lblCount = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.txtMoshtariTitle = New System.Windows.Forms.Label
        Me.lblDP = New System.Windows.Forms.Label
        Me.lbl_tel = New System.Windows.Forms.Label
        Me.txtMoshtari = New Component_Library.PopupComboBox
        Me.lblTitle = New Component_Library.CustomLabel
        Me.btnNew = New Component_Library.MaskButton
        Me.btnRowDel = New Component_Library.MaskButton
        Me.btnRowNew = New Component_Library.MaskButton
        Me.btnDelete = New Component_Library.MaskButton
        Me.btnEdit = New Component_Library.MaskButton
        Me.btnSave = New Component_Library.MaskButton
        Me.grd = New Component_Library.DataGridControl
        Me.DataGridTableStyleControl1 = New Component_Library.DataGridTableStyleControl
        Me.colNo = New Component_Library.DataGridTextBoxColumnControl
        Me.colDate = New Component_Library.DataGridTextBoxColumnControl
        Me.colMab = New Component_Library.DataGridTextBoxColumnControl
        Me.colDateV = New Component_Library.DataGridTextBoxColumnControl
        Me.colPayment = New Component_Library.DataGridTextBoxColumnControl
        Me.colShrh = New Component_Library.DataGridTextBoxColumnControl
        Me.grpSearch = New System.Windows.Forms.GroupBox
        Me.txtTitleT = New System.Windows.Forms.Label
        Me.txtHsbV = New Component_Library.PopupComboBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtMabV = New Component_Library.MaskTextBox
        Me.txtMeliV = New Component_Library.MaskTextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtDateV = New Component_Library.PopupComboBox
        CType(Me.stbFlag, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBarPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBarPanel3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpSearch.SuspendLayout()
        Me.SuspendLayout()
        '
        'stbFlag
        '
        Me.stbFlag.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.stbFlag.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Contents
        Me.stbFlag.MinWidth = 150
        Me.stbFlag.Name = "stbFlag"
        Me.stbFlag.Width = 150
        '
        'StatusBarPanel1
        '
        Me.StatusBarPanel1.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Spring
        Me.StatusBarPanel1.Name = "StatusBarPanel1"
        Me.StatusBarPanel1.Width = 222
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
        'lblSpace1
        '
        Me.lblSpace1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSpace1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSpace1.Location = New System.Drawing.Point(560, 417)
        Me.lblSpace1.Name = "lblSpace1"
        Me.lblSpace1.Size = New System.Drawing.Size(2, 28)
        Me.lblSpace1.TabIndex = 78
        '
        'StatusBar
        '
        Me.StatusBar.Location = New System.Drawing.Point(0, 452)
        Me.StatusBar.Name = "StatusBar"
        Me.StatusBar.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.StatusBarPanel1, Me.StatusBarPanel2, Me.StatusBarPanel3, Me.stbFlag})
        Me.StatusBar.ShowPanels = True
        Me.StatusBar.Size = New System.Drawing.Size(689, 24)
        Me.StatusBar.TabIndex = 77
        '
        'lblSum
        '
        Me.lblSum.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblSum.BackColor = System.Drawing.Color.FloralWhite
        Me.lblSum.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblSum.ForeColor = System.Drawing.Color.Maroon
        Me.lblSum.Location = New System.Drawing.Point(12, 385)
        Me.lblSum.Name = "lblSum"
        Me.lblSum.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSum.Size = New System.Drawing.Size(134, 14)
        Me.lblSum.TabIndex = 113
        Me.lblSum.Text = "0"
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(350, 385)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(67, 13)
        Me.Label4.TabIndex = 112
        Me.Label4.Text = "تعداد اقساط:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label3.BackColor = System.Drawing.Color.FloralWhite
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(255, 380)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(93, 25)
        Me.Label3.TabIndex = 108
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCount
        '
        Me.lblCount.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblCount.BackColor = System.Drawing.Color.FloralWhite
        Me.lblCount.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblCount.ForeColor = System.Drawing.Color.Maroon
        Me.lblCount.Location = New System.Drawing.Point(276, 385)
        Me.lblCount.Name = "lblCount"
        Me.lblCount.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblCount.Size = New System.Drawing.Size(68, 14)
        Me.lblCount.TabIndex = 110
        Me.lblCount.Text = "0"
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(152, 385)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(64, 13)
        Me.Label2.TabIndex = 111
        Me.Label2.Text = "جمع اقساط:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label24
        '
        Me.Label24.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label24.BackColor = System.Drawing.Color.FloralWhite
        Me.Label24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label24.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Maroon
        Me.Label24.Location = New System.Drawing.Point(10, 380)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(139, 25)
        Me.Label24.TabIndex = 109
        '
        'txtMoshtariTitle
        '
        Me.txtMoshtariTitle.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMoshtariTitle.BackColor = System.Drawing.Color.FloralWhite
        Me.txtMoshtariTitle.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtMoshtariTitle.Enabled = False
        Me.txtMoshtariTitle.Location = New System.Drawing.Point(316, 44)
        Me.txtMoshtariTitle.Name = "txtMoshtariTitle"
        Me.txtMoshtariTitle.Size = New System.Drawing.Size(203, 21)
        Me.txtMoshtariTitle.TabIndex = 116
        '
        'lblDP
        '
        Me.lblDP.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDP.AutoSize = True
        Me.lblDP.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDP.Location = New System.Drawing.Point(605, 48)
        Me.lblDP.Name = "lblDP"
        Me.lblDP.Size = New System.Drawing.Size(56, 13)
        Me.lblDP.TabIndex = 115
        Me.lblDP.Text = "کد شخص:"
        Me.lblDP.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl_tel
        '
        Me.lbl_tel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl_tel.BackColor = System.Drawing.Color.FloralWhite
        Me.lbl_tel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_tel.Enabled = False
        Me.lbl_tel.Location = New System.Drawing.Point(25, 44)
        Me.lbl_tel.Name = "lbl_tel"
        Me.lbl_tel.Size = New System.Drawing.Size(285, 21)
        Me.lbl_tel.TabIndex = 116
        '
        'txtMoshtari
        '
        Me.txtMoshtari.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMoshtari.FlatComboStyle = Component_Library.PopupComboBox.styles.FlatGreen
        Me.txtMoshtari.Location = New System.Drawing.Point(522, 44)
        Me.txtMoshtari.MaskType = Component_Library.MaskTextBox.Type.Digit
        Me.txtMoshtari.MaxLength = 6
        Me.txtMoshtari.MoveWithEnter = False
        Me.txtMoshtari.Name = "txtMoshtari"
        Me.txtMoshtari.ReadOnly = False
        Me.txtMoshtari.Size = New System.Drawing.Size(79, 23)
        Me.txtMoshtari.TabIndex = 0
        '
        'lblTitle
        '
        Me.lblTitle.Color1 = System.Drawing.Color.Transparent
        Me.lblTitle.Color2 = System.Drawing.Color.Peru
        Me.lblTitle.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "tFont", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.lblTitle.DataBindings.Add(New System.Windows.Forms.Binding("Size", My.MySettings.Default, "tSize", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.lblTitle.DataBindings.Add(New System.Windows.Forms.Binding("TextAlign", My.MySettings.Default, "tAlign", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.lblTitle.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblTitle.Effect = Component_Library.CustomLabel.Effect3D.Shadowed
        Me.lblTitle.Font = My.MySettings.Default.tFont
        Me.lblTitle.ForeColor = System.Drawing.Color.PapayaWhip
        Me.lblTitle.LinearGradient = Component_Library.CustomLabel.LinearGradients.Vertical
        Me.lblTitle.Location = New System.Drawing.Point(0, 0)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblTitle.Shadow = System.Drawing.Color.DimGray
        Me.lblTitle.Size = My.MySettings.Default.tSize
        Me.lblTitle.TabIndex = 87
        Me.lblTitle.Text = " ورود اطالاعات دفترچه قسط"
        Me.lblTitle.TextAlign = My.MySettings.Default.tAlign
        '
        'btnNew
        '
        Me.btnNew.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNew.BackColor = System.Drawing.Color.MistyRose
        Me.btnNew.ForeColor = System.Drawing.Color.MediumVioletRed
        Me.btnNew.Location = New System.Drawing.Point(333, 417)
        Me.btnNew.MaskType = Component_Library.MaskButton.Type.ButtonApplyChanges
        Me.btnNew.Name = "btnNew"
        Me.btnNew.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnNew.SchemeColor = Component_Library.MaskButton.Scheme.Cream2
        Me.btnNew.Size = New System.Drawing.Size(108, 25)
        Me.btnNew.TabIndex = 83
        Me.btnNew.Text = "دفترچه جدید"
        Me.btnNew.UseVisualStyleBackColor = False
        Me.btnNew.Visible = False
        '
        'btnRowDel
        '
        Me.btnRowDel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnRowDel.BackColor = System.Drawing.Color.MistyRose
        Me.btnRowDel.ForeColor = System.Drawing.Color.MediumVioletRed
        Me.btnRowDel.Location = New System.Drawing.Point(334, 418)
        Me.btnRowDel.MaskType = Component_Library.MaskButton.Type.ButtonApplyChanges
        Me.btnRowDel.Name = "btnRowDel"
        Me.btnRowDel.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnRowDel.SchemeColor = Component_Library.MaskButton.Scheme.Cream2
        Me.btnRowDel.Size = New System.Drawing.Size(108, 25)
        Me.btnRowDel.TabIndex = 81
        Me.btnRowDel.Text = "حذف ردیف"
        Me.btnRowDel.UseVisualStyleBackColor = False
        '
        'btnRowNew
        '
        Me.btnRowNew.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnRowNew.BackColor = System.Drawing.Color.MistyRose
        Me.btnRowNew.ForeColor = System.Drawing.Color.MediumVioletRed
        Me.btnRowNew.Location = New System.Drawing.Point(446, 418)
        Me.btnRowNew.MaskType = Component_Library.MaskButton.Type.ButtonApplyChanges
        Me.btnRowNew.Name = "btnRowNew"
        Me.btnRowNew.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnRowNew.SchemeColor = Component_Library.MaskButton.Scheme.Cream2
        Me.btnRowNew.Size = New System.Drawing.Size(108, 25)
        Me.btnRowNew.TabIndex = 80
        Me.btnRowNew.Text = "ردیف جدید"
        Me.btnRowNew.UseVisualStyleBackColor = False
        '
        'btnDelete
        '
        Me.btnDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDelete.BackColor = System.Drawing.Color.MistyRose
        Me.btnDelete.ForeColor = System.Drawing.Color.MediumVioletRed
        Me.btnDelete.Location = New System.Drawing.Point(446, 418)
        Me.btnDelete.MaskType = Component_Library.MaskButton.Type.ButtonApplyChanges
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnDelete.SchemeColor = Component_Library.MaskButton.Scheme.Cream2
        Me.btnDelete.Size = New System.Drawing.Size(108, 25)
        Me.btnDelete.TabIndex = 79
        Me.btnDelete.Text = "حذف دفترچه"
        Me.btnDelete.UseVisualStyleBackColor = False
        Me.btnDelete.Visible = False
        '
        'btnEdit
        '
        Me.btnEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEdit.BackColor = System.Drawing.Color.MistyRose
        Me.btnEdit.ForeColor = System.Drawing.Color.MediumVioletRed
        Me.btnEdit.Location = New System.Drawing.Point(569, 418)
        Me.btnEdit.MaskType = Component_Library.MaskButton.Type.ButtonApplyChanges
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnEdit.SchemeColor = Component_Library.MaskButton.Scheme.Cream2
        Me.btnEdit.Size = New System.Drawing.Size(108, 25)
        Me.btnEdit.TabIndex = 75
        Me.btnEdit.Text = "ویرایش اقساط"
        Me.btnEdit.UseVisualStyleBackColor = False
        Me.btnEdit.Visible = False
        '
        'btnSave
        '
        Me.btnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSave.BackColor = System.Drawing.Color.MistyRose
        Me.btnSave.ForeColor = System.Drawing.Color.MediumVioletRed
        Me.btnSave.Location = New System.Drawing.Point(568, 418)
        Me.btnSave.MaskType = Component_Library.MaskButton.Type.ButtonApplyChanges
        Me.btnSave.Name = "btnSave"
        Me.btnSave.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnSave.SchemeColor = Component_Library.MaskButton.Scheme.Cream2
        Me.btnSave.Size = New System.Drawing.Size(108, 25)
        Me.btnSave.TabIndex = 76
        Me.btnSave.Text = "ذخیره اقساط"
        Me.btnSave.UseVisualStyleBackColor = False
        '
        'grd
        '
        Me.grd.AlternatingBackColor = System.Drawing.Color.Lavender
        Me.grd.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grd.BackColor = System.Drawing.Color.WhiteSmoke
        Me.grd.BackgroundColor = System.Drawing.Color.LightGray
        Me.grd.CaptionBackColor = System.Drawing.Color.OldLace
        Me.grd.CaptionForeColor = System.Drawing.Color.SaddleBrown
        Me.grd.CaptionText = "ردیف های دفترچه (F2)"
        Me.grd.ColumnResize = -1
        Me.grd.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "xFont", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.grd.DataMember = ""
        Me.grd.FlatMode = True
        Me.grd.ForeColor = System.Drawing.Color.MidnightBlue
        Me.grd.GridLineColor = System.Drawing.Color.Gainsboro
        Me.grd.HeaderBackColor = System.Drawing.Color.MidnightBlue
        Me.grd.HeaderForeColor = System.Drawing.Color.WhiteSmoke
        Me.grd.LinkColor = System.Drawing.Color.Navy
        Me.grd.Location = New System.Drawing.Point(10, 131)
        Me.grd.MoveWithEnter = False
        Me.grd.Name = "grd"
        Me.grd.ReadOnly = True
        Me.grd.RowHeaderWidth = 16
        Me.grd.SchemeColor = Component_Library.DataGridControl.Scheme.Bronze
        Me.grd.SelectionBackColor = System.Drawing.Color.CadetBlue
        Me.grd.SelectionForeColor = System.Drawing.Color.WhiteSmoke
        Me.grd.SetColumnSize = 0
        Me.grd.Size = New System.Drawing.Size(671, 245)
        Me.grd.TabIndex = 1
        Me.grd.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyleControl1})
        Me.grd.Tip = False
        '
        'DataGridTableStyleControl1
        '
        Me.DataGridTableStyleControl1.AllowSorting = False
        Me.DataGridTableStyleControl1.AlternatingBackColor = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.DataGridTableStyleControl1.BackColor = System.Drawing.Color.OldLace
        Me.DataGridTableStyleControl1.DataGrid = Me.grd
        Me.DataGridTableStyleControl1.ForeColor = System.Drawing.Color.SaddleBrown
        Me.DataGridTableStyleControl1.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.colNo, Me.colDate, Me.colMab, Me.colDateV, Me.colPayment, Me.colShrh})
        Me.DataGridTableStyleControl1.GridLineColor = System.Drawing.Color.Gainsboro
        Me.DataGridTableStyleControl1.HeaderBackColor = System.Drawing.Color.FromArgb(CType(CType(121, Byte), Integer), CType(CType(67, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.DataGridTableStyleControl1.HeaderForeColor = System.Drawing.Color.WhiteSmoke
        Me.DataGridTableStyleControl1.LinkColor = System.Drawing.Color.Teal
        Me.DataGridTableStyleControl1.PreferredRowHeight = 20
        Me.DataGridTableStyleControl1.RowHeaderWidth = 16
        Me.DataGridTableStyleControl1.SchemeColor = Component_Library.DataGridTableStyleControl.Scheme.Bronze
        Me.DataGridTableStyleControl1.SelectionBackColor = System.Drawing.Color.RosyBrown
        Me.DataGridTableStyleControl1.SelectionForeColor = System.Drawing.Color.BlanchedAlmond
        '
        'colNo
        '
        Me.colNo.CellType = Component_Library.DataGridTextBoxColumnControl.txtType.Normal
        Me.colNo.DefaultValue = ""
        Me.colNo.Format = ""
        Me.colNo.FormatInfo = Nothing
        Me.colNo.HeaderText = "شماره قسط"
        Me.colNo.MappingName = "GH_No"
        Me.colNo.MaskType = Component_Library.DataGridTextBoxColumnControl.Type.Integer
        Me.colNo.MaxFixLength = CType(0, Short)
        Me.colNo.MaxFloatLength = CType(0, Short)
        Me.colNo.MaxLength = 32767
        Me.colNo.NullText = ""
        Me.colNo.txt = ""
        Me.colNo.Width = 72
        '
        'colDate
        '
        Me.colDate.CellType = Component_Library.DataGridTextBoxColumnControl.txtType.DateLiableNextColumn
        Me.colDate.DefaultValue = ""
        Me.colDate.Format = ""
        Me.colDate.FormatInfo = Nothing
        Me.colDate.HeaderText = "تاریخ قسط"
        Me.colDate.MappingName = "GH_Date"
        Me.colDate.MaskType = Component_Library.DataGridTextBoxColumnControl.Type.Date
        Me.colDate.MaxFixLength = CType(0, Short)
        Me.colDate.MaxFloatLength = CType(0, Short)
        Me.colDate.MaxLength = 32767
        Me.colDate.NullText = "____/__/__"
        Me.colDate.txt = "____/__/__"
        Me.colDate.Width = 77
        '
        'colMab
        '
        Me.colMab.CellType = Component_Library.DataGridTextBoxColumnControl.txtType.Normal
        Me.colMab.DefaultValue = ""
        Me.colMab.Format = ""
        Me.colMab.FormatInfo = Nothing
        Me.colMab.HeaderText = "مبلغ قسط"
        Me.colMab.MappingName = "GH_Mab"
        Me.colMab.MaskType = Component_Library.DataGridTextBoxColumnControl.Type.Money
        Me.colMab.MaxFixLength = CType(0, Short)
        Me.colMab.MaxFloatLength = CType(0, Short)
        Me.colMab.MaxLength = 32767
        Me.colMab.NullText = "0"
        Me.colMab.txt = ""
        Me.colMab.Width = 77
        '
        'colDateV
        '
        Me.colDateV.CellType = Component_Library.DataGridTextBoxColumnControl.txtType.DateLiableNextColumn
        Me.colDateV.DefaultValue = ""
        Me.colDateV.Format = ""
        Me.colDateV.FormatInfo = Nothing
        Me.colDateV.HeaderText = "تاریخ پرداخت"
        Me.colDateV.MappingName = "GH_DateV"
        Me.colDateV.MaskType = Component_Library.DataGridTextBoxColumnControl.Type.Date
        Me.colDateV.MaxFixLength = CType(0, Short)
        Me.colDateV.MaxFloatLength = CType(0, Short)
        Me.colDateV.MaxLength = 32767
        Me.colDateV.NullText = "____/__/__"
        Me.colDateV.txt = "____/__/__"
        Me.colDateV.Width = 77
        '
        'colPayment
        '
        Me.colPayment.CellType = Component_Library.DataGridTextBoxColumnControl.txtType.Normal
        Me.colPayment.DefaultValue = ""
        Me.colPayment.Format = ""
        Me.colPayment.FormatInfo = Nothing
        Me.colPayment.HeaderText = "برگه دریافت"
        Me.colPayment.MappingName = "GH_Payment"
        Me.colPayment.MaskType = Component_Library.DataGridTextBoxColumnControl.Type.Text
        Me.colPayment.MaxFixLength = CType(0, Short)
        Me.colPayment.MaxFloatLength = CType(0, Short)
        Me.colPayment.MaxLength = 7
        Me.colPayment.NullText = ""
        Me.colPayment.txt = ""
        Me.colPayment.Width = 72
        '
        'colShrh
        '
        Me.colShrh.CellType = Component_Library.DataGridTextBoxColumnControl.txtType.Normal
        Me.colShrh.DefaultValue = ""
        Me.colShrh.Format = ""
        Me.colShrh.FormatInfo = Nothing
        Me.colShrh.HeaderText = "شرح"
        Me.colShrh.MappingName = "GH_Shrh"
        Me.colShrh.MaskType = Component_Library.DataGridTextBoxColumnControl.Type.Text
        Me.colShrh.MaxFixLength = CType(0, Short)
        Me.colShrh.MaxFloatLength = CType(0, Short)
        Me.colShrh.MaxLength = 32767
        Me.colShrh.NullText = ""
        Me.colShrh.txt = ""
        Me.colShrh.Width = 259
        '
        'grpSearch
        '
        Me.grpSearch.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpSearch.Controls.Add(Me.txtTitleT)
        Me.grpSearch.Controls.Add(Me.txtHsbV)
        Me.grpSearch.Controls.Add(Me.Label7)
        Me.grpSearch.Controls.Add(Me.txtMabV)
        Me.grpSearch.Controls.Add(Me.txtMeliV)
        Me.grpSearch.Controls.Add(Me.Label6)
        Me.grpSearch.Controls.Add(Me.Label5)
        Me.grpSearch.Controls.Add(Me.Label1)
        Me.grpSearch.Controls.Add(Me.txtDateV)
        Me.grpSearch.ForeColor = System.Drawing.Color.DarkRed
        Me.grpSearch.Location = New System.Drawing.Point(10, 73)
        Me.grpSearch.Name = "grpSearch"
        Me.grpSearch.Size = New System.Drawing.Size(671, 52)
        Me.grpSearch.TabIndex = 117
        Me.grpSearch.TabStop = False
        Me.grpSearch.Text = "وام شخص"
        '
        'txtTitleT
        '
        Me.txtTitleT.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTitleT.BackColor = System.Drawing.Color.FloralWhite
        Me.txtTitleT.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtTitleT.Enabled = False
        Me.txtTitleT.Location = New System.Drawing.Point(-382, 20)
        Me.txtTitleT.Name = "txtTitleT"
        Me.txtTitleT.Size = New System.Drawing.Size(284, 21)
        Me.txtTitleT.TabIndex = 117
        '
        'txtHsbV
        '
        Me.txtHsbV.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtHsbV.FlatComboStyle = Component_Library.PopupComboBox.styles.FlatGreen
        Me.txtHsbV.ForeColor = System.Drawing.Color.DarkSeaGreen
        Me.txtHsbV.Location = New System.Drawing.Point(-92, 18)
        Me.txtHsbV.MaskType = Component_Library.MaskTextBox.Type.Digit
        Me.txtHsbV.MaxLength = 8
        Me.txtHsbV.MoveWithEnter = False
        Me.txtHsbV.Name = "txtHsbV"
        Me.txtHsbV.ReadOnly = False
        Me.txtHsbV.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtHsbV.Size = New System.Drawing.Size(98, 23)
        Me.txtHsbV.TabIndex = 4
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(8, 22)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(84, 13)
        Me.Label7.TabIndex = 101
        Me.Label7.Text = "محل حساب وام:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtMabV
        '
        Me.txtMabV.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMabV.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMabV.FlatComboStyle = Component_Library.MaskTextBox.styles.yellow
        Me.txtMabV.Location = New System.Drawing.Point(113, 18)
        Me.txtMabV.MaskType = Component_Library.MaskTextBox.Type.Money
        Me.txtMabV.MaxFixLength = CType(0, Short)
        Me.txtMabV.MaxFloatLength = CType(0, Short)
        Me.txtMabV.MaxLength = 13
        Me.txtMabV.MaxValue = Nothing
        Me.txtMabV.MinValue = Nothing
        Me.txtMabV.MoveWithEnter = False
        Me.txtMabV.Name = "txtMabV"
        Me.txtMabV.Size = New System.Drawing.Size(119, 21)
        Me.txtMabV.TabIndex = 3
        '
        'txtMeliV
        '
        Me.txtMeliV.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMeliV.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMeliV.FlatComboStyle = Component_Library.MaskTextBox.styles.yellow
        Me.txtMeliV.Location = New System.Drawing.Point(520, 20)
        Me.txtMeliV.MaskType = Component_Library.MaskTextBox.Type.Digit
        Me.txtMeliV.MaxFixLength = CType(0, Short)
        Me.txtMeliV.MaxFloatLength = CType(0, Short)
        Me.txtMeliV.MaxLength = 10
        Me.txtMeliV.MaxValue = Nothing
        Me.txtMeliV.MinValue = Nothing
        Me.txtMeliV.MoveWithEnter = False
        Me.txtMeliV.Name = "txtMeliV"
        Me.txtMeliV.Size = New System.Drawing.Size(102, 21)
        Me.txtMeliV.TabIndex = 1
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(231, 22)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(65, 13)
        Me.Label6.TabIndex = 96
        Me.Label6.Text = "مبلغ کل وام:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(620, 22)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(43, 13)
        Me.Label5.TabIndex = 95
        Me.Label5.Text = "کدملی:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(413, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(83, 13)
        Me.Label1.TabIndex = 94
        Me.Label1.Text = "تاریخ دریافت وام:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtDateV
        '
        Me.txtDateV.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDateV.FlatComboStyle = Component_Library.PopupComboBox.styles.FlatGreen
        Me.txtDateV.Location = New System.Drawing.Point(313, 18)
        Me.txtDateV.MaskType = Component_Library.MaskTextBox.Type.LongDate
        Me.txtDateV.MaxLength = 32767
        Me.txtDateV.MoveWithEnter = True
        Me.txtDateV.Name = "txtDateV"
        Me.txtDateV.ReadOnly = False
        Me.txtDateV.Size = New System.Drawing.Size(100, 23)
        Me.txtDateV.TabIndex = 2
        '
        'cbnGhest
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(689, 476)
        Me.Controls.Add(Me.grpSearch)
        Me.Controls.Add(Me.txtMoshtari)
        Me.Controls.Add(Me.lbl_tel)
        Me.Controls.Add(Me.txtMoshtariTitle)
        Me.Controls.Add(Me.lblDP)
        Me.Controls.Add(Me.lblCount)
        Me.Controls.Add(Me.lblSum)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.btnNew)
        Me.Controls.Add(Me.lblSpace1)
        Me.Controls.Add(Me.btnRowDel)
        Me.Controls.Add(Me.btnRowNew)
        Me.Controls.Add(Me.StatusBar)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnEdit)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.grd)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "xFont", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Font = My.MySettings.Default.xFont
        Me.MinimizeBox = False
        Me.Name = "cbnGhest"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowInTaskbar = False
        Me.Text = " ورود اطالاعات دفترچه قسط"
        CType(Me.stbFlag, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBarPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBarPanel3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpSearch.ResumeLayout(False)
        Me.grpSearch.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents stbFlag As System.Windows.Forms.StatusBarPanel
    Friend WithEvents StatusBarPanel1 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents StatusBarPanel2 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents StatusBarPanel3 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents lblTitle As Component_Library.CustomLabel
    Friend WithEvents grd As Component_Library.DataGridControl
    Friend WithEvents DataGridTableStyleControl1 As Component_Library.DataGridTableStyleControl
    Friend WithEvents lblSpace1 As System.Windows.Forms.Label
    Friend WithEvents btnRowNew As Component_Library.MaskButton
    Friend WithEvents StatusBar As System.Windows.Forms.StatusBar
    Friend WithEvents btnDelete As Component_Library.MaskButton
    Friend WithEvents btnSave As Component_Library.MaskButton
    Friend WithEvents colNo As Component_Library.DataGridTextBoxColumnControl
    Friend WithEvents colDate As Component_Library.DataGridTextBoxColumnControl
    Friend WithEvents colMab As Component_Library.DataGridTextBoxColumnControl
    Friend WithEvents colDateV As Component_Library.DataGridTextBoxColumnControl
    Friend WithEvents colShrh As Component_Library.DataGridTextBoxColumnControl
    Friend WithEvents lblSum As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblCount As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents btnNew As Component_Library.MaskButton
    Friend WithEvents btnEdit As Component_Library.MaskButton
    Friend WithEvents txtMoshtari As Component_Library.PopupComboBox
    Friend WithEvents txtMoshtariTitle As System.Windows.Forms.Label
    Friend WithEvents lblDP As System.Windows.Forms.Label
    Friend WithEvents btnRowDel As Component_Library.MaskButton
    Friend WithEvents colPayment As Component_Library.DataGridTextBoxColumnControl
    Friend WithEvents lbl_tel As System.Windows.Forms.Label
    Friend WithEvents grpSearch As System.Windows.Forms.GroupBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtDateV As Component_Library.PopupComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtMabV As Component_Library.MaskTextBox
    Friend WithEvents txtMeliV As Component_Library.MaskTextBox
    Friend WithEvents txtHsbV As Component_Library.PopupComboBox
    Friend WithEvents txtTitleT As System.Windows.Forms.Label
    Private WithEvents PopupMenuT As الماس.dlgAccMenuAcc
End Class
