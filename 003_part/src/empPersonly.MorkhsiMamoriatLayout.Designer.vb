Partial Class empPersonly
    Inherits clsForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'grdTakfol
        '
        Me.grdTakfol.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyleControl2})
        Me.grdTakfol.Tip = False
        '
        'DataGridTableStyleControl2
        '
        Me.DataGridTableStyleControl2.AllowSorting = False
        Me.DataGridTableStyleControl2.AlternatingBackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.DataGridTableStyleControl2.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.DataGridTableStyleControl2.DataGrid = Me.grdTakfol
        Me.DataGridTableStyleControl2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(104, Byte), Integer), CType(CType(13, Byte), Integer))
        Me.DataGridTableStyleControl2.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.colTRadif, Me.colName, Me.colDateT, Me.colNsbat, Me.colGens, Me.colKar, Me.colMdrak})
        Me.DataGridTableStyleControl2.GridLineColor = System.Drawing.Color.Tan
        Me.DataGridTableStyleControl2.HeaderBackColor = System.Drawing.Color.FromArgb(CType(CType(148, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(18, Byte), Integer))
        Me.DataGridTableStyleControl2.HeaderForeColor = System.Drawing.Color.White
        Me.DataGridTableStyleControl2.MappingName = "Takfol"
        Me.DataGridTableStyleControl2.RowHeaderWidth = 16
        Me.DataGridTableStyleControl2.SchemeColor = Component_Library.DataGridTableStyleControl.Scheme.BotGreen
        Me.DataGridTableStyleControl2.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(173, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.DataGridTableStyleControl2.SelectionForeColor = System.Drawing.Color.BlanchedAlmond
        '
        'colTRadif
        '
        Me.colTRadif.Format = ""
        Me.colTRadif.FormatInfo = Nothing
        Me.colTRadif.HeaderText = "ردیف"
        Me.colTRadif.MappingName = "Radif"
        Me.colTRadif.NullText = ""
        Me.colTRadif.Width = 50
        '
        'colName
        '
        Me.colName.Format = ""
        Me.colName.FormatInfo = Nothing
        Me.colName.HeaderText = "نام و نام خانوادگی"
        Me.colName.MappingName = "T_NameT"
        Me.colName.NullText = ""
        Me.colName.Width = 75
        '
        'colDateT
        '
        Me.colDateT.Format = ""
        Me.colDateT.FormatInfo = Nothing
        Me.colDateT.HeaderText = "تاریخ تولد"
        Me.colDateT.MappingName = "T_DateT"
        Me.colDateT.NullText = ""
        Me.colDateT.Width = 75
        '
        'colNsbat
        '
        Me.colNsbat.Format = ""
        Me.colNsbat.FormatInfo = Nothing
        Me.colNsbat.HeaderText = "نسبت"
        Me.colNsbat.MappingName = "Nsbat"
        Me.colNsbat.NullText = ""
        Me.colNsbat.Width = 75
        '
        'colGens
        '
        Me.colGens.Format = ""
        Me.colGens.FormatInfo = Nothing
        Me.colGens.HeaderText = "جنس"
        Me.colGens.MappingName = "Gens"
        Me.colGens.NullText = ""
        Me.colGens.Width = 75
        '
        'colKar
        '
        Me.colKar.Format = ""
        Me.colKar.FormatInfo = Nothing
        Me.colKar.HeaderText = "شغل"
        Me.colKar.MappingName = "T_Kar"
        Me.colKar.NullText = ""
        Me.colKar.Width = 75
        '
        'colMdrak
        '
        Me.colMdrak.Format = ""
        Me.colMdrak.FormatInfo = Nothing
        Me.colMdrak.HeaderText = "مدرک تحصیلی"
        Me.colMdrak.MappingName = "Mad_Name"
        Me.colMdrak.NullText = ""
        Me.colMdrak.Width = 245
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(275, 117)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(83, 14)
        Me.Label31.TabIndex = 140
        Me.Label31.Text = "مدرک تحصیلی:"
        '
        'txtT_Kar
        '
        Me.txtT_Kar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtT_Kar.FlatComboStyle = Component_Library.MaskTextBox.styles.Control
        Me.txtT_Kar.Location = New System.Drawing.Point(31, 83)
        Me.txtT_Kar.MaskType = Component_Library.MaskTextBox.Type.None
        Me.txtT_Kar.MaxFixLength = 0
        Me.txtT_Kar.MaxFloatLength = 0
        Me.txtT_Kar.MaxLength = 30
        Me.txtT_Kar.MaxValue = Nothing
        Me.txtT_Kar.MinValue = Nothing
        Me.txtT_Kar.MoveWithEnter = True
        Me.txtT_Kar.Name = "txtT_Kar"
        Me.txtT_Kar.Size = New System.Drawing.Size(168, 22)
        Me.txtT_Kar.TabIndex = 8
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(209, 87)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(38, 14)
        Me.Label30.TabIndex = 138
        Me.Label30.Text = "شغل:"
        '
        'Label29
        '
        Me.Label29.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(635, 101)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(42, 14)
        Me.Label29.TabIndex = 135
        Me.Label29.Text = "نسبت:"
        '
        'Label27
        '
        Me.Label27.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(635, 129)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(51, 14)
        Me.Label27.TabIndex = 132
        Me.Label27.Text = "جنسیت:"
        '
        'txtT_DateT
        '
        Me.txtT_DateT.FlatComboStyle = Component_Library.PopupComboBox.styles.Control
        Me.txtT_DateT.Location = New System.Drawing.Point(97, 53)
        Me.txtT_DateT.MaskType = Component_Library.MaskTextBox.Type.LongDate
        Me.txtT_DateT.MaxLength = 32767
        Me.txtT_DateT.MoveWithEnter = True
        Me.txtT_DateT.Name = "txtT_DateT"
        Me.txtT_DateT.ReadOnly = False
        Me.txtT_DateT.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtT_DateT.Size = New System.Drawing.Size(100, 24)
        Me.txtT_DateT.TabIndex = 7
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(209, 57)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(55, 14)
        Me.Label28.TabIndex = 129
        Me.Label28.Text = "تاریخ تولد:"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtT_NameT
        '
        Me.txtT_NameT.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtT_NameT.BackColor = System.Drawing.SystemColors.Window
        Me.txtT_NameT.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtT_NameT.FlatComboStyle = Component_Library.MaskTextBox.styles.Control
        Me.txtT_NameT.Location = New System.Drawing.Point(393, 53)
        Me.txtT_NameT.MaskType = Component_Library.MaskTextBox.Type.None
        Me.txtT_NameT.MaxFixLength = 0
        Me.txtT_NameT.MaxFloatLength = 0
        Me.txtT_NameT.MaxLength = 40
        Me.txtT_NameT.MaxValue = Nothing
        Me.txtT_NameT.MinValue = Nothing
        Me.txtT_NameT.MoveWithEnter = True
        Me.txtT_NameT.Name = "txtT_NameT"
        Me.txtT_NameT.Size = New System.Drawing.Size(230, 22)
        Me.txtT_NameT.TabIndex = 0
        '
        'Label26
        '
        Me.Label26.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(485, 27)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(177, 14)
        Me.Label26.TabIndex = 125
        Me.Label26.Text = "نام و نام خانوادگی فرد تحت تکفل:"
        '
        'tpMorkhsi
        '
        Me.tpMorkhsi.BackColor = System.Drawing.SystemColors.Control
        Me.tpMorkhsi.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tpMorkhsi.Controls.Add(Me.Label72)
        Me.tpMorkhsi.Controls.Add(Me.btnOKMorkhsi)
        Me.tpMorkhsi.Controls.Add(Me.Label42)
        Me.tpMorkhsi.Controls.Add(Me.txtMo_Roz)
        Me.tpMorkhsi.Controls.Add(Me.txtMo_Sharh)
        Me.tpMorkhsi.Controls.Add(Me.Label41)
        Me.tpMorkhsi.Controls.Add(Me.txtMo_DateE)
        Me.tpMorkhsi.Controls.Add(Me.Label40)
        Me.tpMorkhsi.Controls.Add(Me.txtMo_DateS)
        Me.tpMorkhsi.Controls.Add(Me.Label39)
        Me.tpMorkhsi.Controls.Add(Me.txtMo_KindName)
        Me.tpMorkhsi.Controls.Add(Me.txtMo_Kind)
        Me.tpMorkhsi.Controls.Add(Me.Label38)
        Me.tpMorkhsi.Controls.Add(Me.grdMorkhsi)
        Me.tpMorkhsi.Location = New System.Drawing.Point(4, 26)
        Me.tpMorkhsi.Name = "tpMorkhsi"
        Me.tpMorkhsi.Padding = New System.Windows.Forms.Padding(3)
        Me.tpMorkhsi.Size = New System.Drawing.Size(718, 456)
        Me.tpMorkhsi.TabIndex = 4
        Me.tpMorkhsi.Text = "ثبت مرخصی"
        Me.tpMorkhsi.UseVisualStyleBackColor = True
        '
        'Label72
        '
        Me.Label72.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label72.AutoSize = True
        Me.Label72.Location = New System.Drawing.Point(251, 81)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(20, 14)
        Me.Label72.TabIndex = 162
        Me.Label72.Text = "روز"
        '
        'btnOKMorkhsi
        '
        Me.btnOKMorkhsi.AutoSize = True
        Me.btnOKMorkhsi.BackColor = System.Drawing.Color.Salmon
        Me.btnOKMorkhsi.ForeColor = System.Drawing.Color.Maroon
        Me.btnOKMorkhsi.Location = New System.Drawing.Point(7, 169)
        Me.btnOKMorkhsi.MaskType = Component_Library.MaskButton.Type.Add
        Me.btnOKMorkhsi.Name = "btnOKMorkhsi"
        Me.btnOKMorkhsi.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnOKMorkhsi.SchemeColor = Component_Library.MaskButton.Scheme.BotGreen
        Me.btnOKMorkhsi.Size = New System.Drawing.Size(106, 24)
        Me.btnOKMorkhsi.TabIndex = 5
        Me.btnOKMorkhsi.Text = "ثبت"
        Me.btnOKMorkhsi.UseVisualStyleBackColor = False
        '
        'Label42
        '
        Me.Label42.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(372, 81)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(78, 14)
        Me.Label42.TabIndex = 161
        Me.Label42.Text = "مدت مرخصی:"
        '
        'txtMo_Roz
        '
        Me.txtMo_Roz.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMo_Roz.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.txtMo_Roz.Location = New System.Drawing.Point(279, 78)
        Me.txtMo_Roz.Name = "txtMo_Roz"
        Me.txtMo_Roz.Size = New System.Drawing.Size(87, 22)
        Me.txtMo_Roz.TabIndex = 3
        Me.txtMo_Roz.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMo_Sharh
        '
        Me.txtMo_Sharh.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMo_Sharh.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMo_Sharh.FlatComboStyle = Component_Library.MaskTextBox.styles.Control
        Me.txtMo_Sharh.Location = New System.Drawing.Point(211, 131)
        Me.txtMo_Sharh.MaskType = Component_Library.MaskTextBox.Type.None
        Me.txtMo_Sharh.MaxFixLength = 0
        Me.txtMo_Sharh.MaxFloatLength = 0
        Me.txtMo_Sharh.MaxLength = 50
        Me.txtMo_Sharh.MaxValue = Nothing
        Me.txtMo_Sharh.MinValue = Nothing
        Me.txtMo_Sharh.MoveWithEnter = True
        Me.txtMo_Sharh.Name = "txtMo_Sharh"
        Me.txtMo_Sharh.Size = New System.Drawing.Size(394, 22)
        Me.txtMo_Sharh.TabIndex = 4
        '
        'Label41
        '
        Me.Label41.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(615, 134)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(54, 14)
        Me.Label41.TabIndex = 159
        Me.Label41.Text = "توضیحات:"
        '
        'txtMo_DateE
        '
        Me.txtMo_DateE.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMo_DateE.FlatComboStyle = Component_Library.PopupComboBox.styles.Control
        Me.txtMo_DateE.Location = New System.Drawing.Point(504, 96)
        Me.txtMo_DateE.MaskType = Component_Library.MaskTextBox.Type.LongDate
        Me.txtMo_DateE.MaxLength = 32767
        Me.txtMo_DateE.MoveWithEnter = True
        Me.txtMo_DateE.Name = "txtMo_DateE"
        Me.txtMo_DateE.ReadOnly = False
        Me.txtMo_DateE.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtMo_DateE.Size = New System.Drawing.Size(100, 24)
        Me.txtMo_DateE.TabIndex = 2
        '
        'Label40
        '
        Me.Label40.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(615, 100)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(66, 14)
        Me.Label40.TabIndex = 157
        Me.Label40.Text = "تاریخ خاتمه:"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtMo_DateS
        '
        Me.txtMo_DateS.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMo_DateS.FlatComboStyle = Component_Library.PopupComboBox.styles.Control
        Me.txtMo_DateS.Location = New System.Drawing.Point(504, 64)
        Me.txtMo_DateS.MaskType = Component_Library.MaskTextBox.Type.LongDate
        Me.txtMo_DateS.MaxLength = 32767
        Me.txtMo_DateS.MoveWithEnter = True
        Me.txtMo_DateS.Name = "txtMo_DateS"
        Me.txtMo_DateS.ReadOnly = False
        Me.txtMo_DateS.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtMo_DateS.Size = New System.Drawing.Size(100, 24)
        Me.txtMo_DateS.TabIndex = 1
        '
        'Label39
        '
        Me.Label39.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(615, 67)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(66, 14)
        Me.Label39.TabIndex = 155
        Me.Label39.Text = "تاریخ شروع:"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtMo_KindName
        '
        Me.txtMo_KindName.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMo_KindName.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.txtMo_KindName.Location = New System.Drawing.Point(279, 32)
        Me.txtMo_KindName.Name = "txtMo_KindName"
        Me.txtMo_KindName.Size = New System.Drawing.Size(256, 22)
        Me.txtMo_KindName.TabIndex = 153
        Me.txtMo_KindName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMo_Kind
        '
        Me.txtMo_Kind.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMo_Kind.FlatComboStyle = Component_Library.PopupComboBox.styles.Control
        Me.txtMo_Kind.Location = New System.Drawing.Point(537, 32)
        Me.txtMo_Kind.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtMo_Kind.MaxLength = 2
        Me.txtMo_Kind.MoveWithEnter = False
        Me.txtMo_Kind.Name = "txtMo_Kind"
        Me.txtMo_Kind.ReadOnly = False
        Me.txtMo_Kind.Size = New System.Drawing.Size(68, 24)
        Me.txtMo_Kind.TabIndex = 0
        '
        'Label38
        '
        Me.Label38.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(615, 35)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(70, 14)
        Me.Label38.TabIndex = 152
        Me.Label38.Text = "نوع مرخصی:"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'grdMorkhsi
        '
        Me.grdMorkhsi.AlternatingBackColor = System.Drawing.Color.OldLace
        Me.grdMorkhsi.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdMorkhsi.BackColor = System.Drawing.Color.OldLace
        Me.grdMorkhsi.BackgroundColor = System.Drawing.Color.LightGray
        Me.grdMorkhsi.CaptionBackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(26, Byte), Integer))
        Me.grdMorkhsi.CaptionForeColor = System.Drawing.Color.White
        Me.grdMorkhsi.CaptionText = "ثبت مرخصی"
        Me.grdMorkhsi.ColumnResize = -1
        Me.grdMorkhsi.DataMember = ""
        Me.grdMorkhsi.FlatMode = True
        Me.grdMorkhsi.ForeColor = System.Drawing.Color.FromArgb(CType(CType(156, Byte), Integer), CType(CType(86, Byte), Integer), CType(CType(84, Byte), Integer))
        Me.grdMorkhsi.GridLineColor = System.Drawing.Color.Tan
        Me.grdMorkhsi.HeaderBackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.grdMorkhsi.HeaderForeColor = System.Drawing.Color.White
        Me.grdMorkhsi.LinkColor = System.Drawing.Color.Navy
        Me.grdMorkhsi.Location = New System.Drawing.Point(5, 199)
        Me.grdMorkhsi.MoveWithEnter = False
        Me.grdMorkhsi.Name = "grdMorkhsi"
        Me.grdMorkhsi.ReadOnly = True
        Me.grdMorkhsi.RowHeaderWidth = 16
        Me.grdMorkhsi.SchemeColor = Component_Library.DataGridControl.Scheme.Standard
        Me.grdMorkhsi.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(173, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.grdMorkhsi.SelectionForeColor = System.Drawing.Color.BlanchedAlmond
        Me.grdMorkhsi.SetColumnSize = 0
        Me.grdMorkhsi.Size = New System.Drawing.Size(707, 234)
        Me.grdMorkhsi.TabIndex = 143
        '
        'DataGridTableStyleControl3
        '
        Me.grdMorkhsi.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyleControl3})
        Me.grdMorkhsi.Tip = False
        Me.DataGridTableStyleControl3.AlternatingBackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.DataGridTableStyleControl3.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.DataGridTableStyleControl3.DataGrid = Me.grdMorkhsi
        Me.DataGridTableStyleControl3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(104, Byte), Integer), CType(CType(13, Byte), Integer))
        Me.DataGridTableStyleControl3.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.colMoRadif, Me.colKindName, Me.colDateS, Me.colDateE, Me.colRoz, Me.colSharh})
        Me.DataGridTableStyleControl3.GridLineColor = System.Drawing.Color.Tan
        Me.DataGridTableStyleControl3.HeaderBackColor = System.Drawing.Color.FromArgb(CType(CType(148, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(18, Byte), Integer))
        Me.DataGridTableStyleControl3.HeaderForeColor = System.Drawing.Color.White
        Me.DataGridTableStyleControl3.RowHeaderWidth = 16
        Me.DataGridTableStyleControl3.SchemeColor = Component_Library.DataGridTableStyleControl.Scheme.BotGreen
        Me.DataGridTableStyleControl3.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(173, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.DataGridTableStyleControl3.SelectionForeColor = System.Drawing.Color.BlanchedAlmond
        '
        'colMoRadif
        '
        Me.colMoRadif.Format = ""
        Me.colMoRadif.FormatInfo = Nothing
        Me.colMoRadif.HeaderText = "ردیف"
        Me.colMoRadif.MappingName = "Radif"
        Me.colMoRadif.NullText = ""
        Me.colMoRadif.Width = 50
        '
        'colKindName
        '
        Me.colKindName.Format = ""
        Me.colKindName.FormatInfo = Nothing
        Me.colKindName.HeaderText = "نوع مرخصی"
        Me.colKindName.MappingName = "Mor_Name"
        Me.colKindName.NullText = ""
        Me.colKindName.Width = 75
        '
        'colDateS
        '
        Me.colDateS.Format = ""
        Me.colDateS.FormatInfo = Nothing
        Me.colDateS.HeaderText = "تاریخ شروع"
        Me.colDateS.MappingName = "Mo_DateS"
        Me.colDateS.NullText = ""
        Me.colDateS.Width = 75
        '
        'colDateE
        '
        Me.colDateE.Format = ""
        Me.colDateE.FormatInfo = Nothing
        Me.colDateE.HeaderText = "تاریخ خاتمه"
        Me.colDateE.MappingName = "Mo_DateE"
        Me.colDateE.NullText = ""
        Me.colDateE.Width = 75
        '
        'colRoz
        '
        Me.colRoz.Format = ""
        Me.colRoz.FormatInfo = Nothing
        Me.colRoz.HeaderText = "مدت"
        Me.colRoz.MappingName = "Mo_Roz"
        Me.colRoz.NullText = ""
        Me.colRoz.Width = 75
        '
        'colSharh
        '
        Me.colSharh.Format = ""
        Me.colSharh.FormatInfo = Nothing
        Me.colSharh.HeaderText = "شرح"
        Me.colSharh.MappingName = "Mo_Sharh"
        Me.colSharh.NullText = ""
        Me.colSharh.Width = 320
        '
        'tpMamoriat
        '
        Me.tpMamoriat.BackColor = System.Drawing.SystemColors.Control
        Me.tpMamoriat.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tpMamoriat.Controls.Add(Me.Label82)
        Me.tpMamoriat.Controls.Add(Me.txtMa_Mab)
        Me.tpMamoriat.Controls.Add(Me.btnOKMamoriat)
        Me.tpMamoriat.Controls.Add(Me.Label67)
        Me.tpMamoriat.Controls.Add(Me.txtMa_Year)
        Me.tpMamoriat.Controls.Add(Me.Label66)
        Me.tpMamoriat.Controls.Add(Me.txtMa_Mon)
        Me.tpMamoriat.Controls.Add(Me.Label50)
        Me.tpMamoriat.Controls.Add(Me.txtMa_Kol)
        Me.tpMamoriat.Controls.Add(Me.Label49)
        Me.tpMamoriat.Controls.Add(Me.txtMa_Mamoriyt)
        Me.tpMamoriat.Controls.Add(Me.Label48)
        Me.tpMamoriat.Controls.Add(Me.txtMa_Hzenh)
        Me.tpMamoriat.Controls.Add(Me.Label43)
        Me.tpMamoriat.Controls.Add(Me.txtMa_Modat)
        Me.tpMamoriat.Controls.Add(Me.txtMa_Sharh)
        Me.tpMamoriat.Controls.Add(Me.Label44)
        Me.tpMamoriat.Controls.Add(Me.txtMa_DateE)
        Me.tpMamoriat.Controls.Add(Me.Label45)
        Me.tpMamoriat.Controls.Add(Me.txtMa_DateS)
        Me.tpMamoriat.Controls.Add(Me.Label46)
        Me.tpMamoriat.Controls.Add(Me.txtMa_KindName)
        Me.tpMamoriat.Controls.Add(Me.txtMa_Kind)
        Me.tpMamoriat.Controls.Add(Me.Label47)
        Me.tpMamoriat.Controls.Add(Me.grdMamoriat)
        Me.tpMamoriat.Location = New System.Drawing.Point(4, 26)
        Me.tpMamoriat.Name = "tpMamoriat"
        Me.tpMamoriat.Padding = New System.Windows.Forms.Padding(3)
        Me.tpMamoriat.Size = New System.Drawing.Size(718, 456)
        Me.tpMamoriat.TabIndex = 3
        Me.tpMamoriat.Text = "ثبت مأموریت"
        Me.tpMamoriat.UseVisualStyleBackColor = True
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Location = New System.Drawing.Point(386, 69)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(62, 14)
        Me.Label82.TabIndex = 185
        Me.Label82.Text = "مبلغ روزانه:"
        '
        'txtMa_Mab
        '
        Me.txtMa_Mab.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.txtMa_Mab.Location = New System.Drawing.Point(293, 65)
        Me.txtMa_Mab.Name = "txtMa_Mab"
        Me.txtMa_Mab.Size = New System.Drawing.Size(87, 22)
        Me.txtMa_Mab.TabIndex = 184
        Me.txtMa_Mab.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnOKMamoriat
        '
        Me.btnOKMamoriat.AutoSize = True
        Me.btnOKMamoriat.BackColor = System.Drawing.Color.Salmon
        Me.btnOKMamoriat.ForeColor = System.Drawing.Color.Maroon
        Me.btnOKMamoriat.Location = New System.Drawing.Point(7, 169)
        Me.btnOKMamoriat.MaskType = Component_Library.MaskButton.Type.Add
        Me.btnOKMamoriat.Name = "btnOKMamoriat"
        Me.btnOKMamoriat.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnOKMamoriat.SchemeColor = Component_Library.MaskButton.Scheme.BotGreen
        Me.btnOKMamoriat.Size = New System.Drawing.Size(106, 24)
        Me.btnOKMamoriat.TabIndex = 11
        Me.btnOKMamoriat.Text = "ثبت"
        Me.btnOKMamoriat.UseVisualStyleBackColor = False
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(165, 31)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(35, 14)
        Me.Label67.TabIndex = 183
        Me.Label67.Text = "سال:"
        '
        'txtMa_Year
        '
        Me.txtMa_Year.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMa_Year.FlatComboStyle = Component_Library.MaskTextBox.styles.Control
        Me.txtMa_Year.Location = New System.Drawing.Point(118, 28)
        Me.txtMa_Year.MaskType = Component_Library.MaskTextBox.Type.None
        Me.txtMa_Year.MaxFixLength = 0
        Me.txtMa_Year.MaxFloatLength = 0
        Me.txtMa_Year.MaxLength = 6
        Me.txtMa_Year.MaxValue = Nothing
        Me.txtMa_Year.MinValue = Nothing
        Me.txtMa_Year.MoveWithEnter = True
        Me.txtMa_Year.Name = "txtMa_Year"
        Me.txtMa_Year.Size = New System.Drawing.Size(41, 22)
        Me.txtMa_Year.TabIndex = 4
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(68, 31)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(27, 14)
        Me.Label66.TabIndex = 181
        Me.Label66.Text = "ماه:"
        '
        'txtMa_Mon
        '
        Me.txtMa_Mon.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMa_Mon.FlatComboStyle = Component_Library.MaskTextBox.styles.Control
        Me.txtMa_Mon.Location = New System.Drawing.Point(21, 28)
        Me.txtMa_Mon.MaskType = Component_Library.MaskTextBox.Type.None
        Me.txtMa_Mon.MaxFixLength = 0
        Me.txtMa_Mon.MaxFloatLength = 0
        Me.txtMa_Mon.MaxLength = 6
        Me.txtMa_Mon.MaxValue = Nothing
        Me.txtMa_Mon.MinValue = Nothing
        Me.txtMa_Mon.MoveWithEnter = True
        Me.txtMa_Mon.Name = "txtMa_Mon"
        Me.txtMa_Mon.Size = New System.Drawing.Size(41, 22)
        Me.txtMa_Mon.TabIndex = 5
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(139, 132)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(76, 14)
        Me.Label50.TabIndex = 178
        Me.Label50.Text = "جمع مأموریت:"
        '
        'txtMa_Kol
        '
        Me.txtMa_Kol.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.txtMa_Kol.Location = New System.Drawing.Point(21, 128)
        Me.txtMa_Kol.Name = "txtMa_Kol"
        Me.txtMa_Kol.Size = New System.Drawing.Size(114, 22)
        Me.txtMa_Kol.TabIndex = 8
        Me.txtMa_Kol.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(139, 104)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(75, 14)
        Me.Label49.TabIndex = 176
        Me.Label49.Text = "مبلغ مأموریت:"
        '
        'txtMa_Mamoriyt
        '
        Me.txtMa_Mamoriyt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMa_Mamoriyt.FlatComboStyle = Component_Library.MaskTextBox.styles.Control
        Me.txtMa_Mamoriyt.Location = New System.Drawing.Point(21, 100)
        Me.txtMa_Mamoriyt.MaskType = Component_Library.MaskTextBox.Type.Money
        Me.txtMa_Mamoriyt.MaxFixLength = 0
        Me.txtMa_Mamoriyt.MaxFloatLength = 0
        Me.txtMa_Mamoriyt.MaxLength = 14
        Me.txtMa_Mamoriyt.MaxValue = Nothing
        Me.txtMa_Mamoriyt.MinValue = Nothing
        Me.txtMa_Mamoriyt.MoveWithEnter = True
        Me.txtMa_Mamoriyt.Name = "txtMa_Mamoriyt"
        Me.txtMa_Mamoriyt.Size = New System.Drawing.Size(114, 22)
        Me.txtMa_Mamoriyt.TabIndex = 7
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(139, 76)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(65, 14)
        Me.Label48.TabIndex = 174
        Me.Label48.Text = "هزینه سفر:"
        '
        'txtMa_Hzenh
        '
        Me.txtMa_Hzenh.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMa_Hzenh.FlatComboStyle = Component_Library.MaskTextBox.styles.Control
        Me.txtMa_Hzenh.Location = New System.Drawing.Point(21, 72)
        Me.txtMa_Hzenh.MaskType = Component_Library.MaskTextBox.Type.Money
        Me.txtMa_Hzenh.MaxFixLength = 0
        Me.txtMa_Hzenh.MaxFloatLength = 0
        Me.txtMa_Hzenh.MaxLength = 14
        Me.txtMa_Hzenh.MaxValue = Nothing
        Me.txtMa_Hzenh.MinValue = Nothing
        Me.txtMa_Hzenh.MoveWithEnter = True
        Me.txtMa_Hzenh.Name = "txtMa_Hzenh"
        Me.txtMa_Hzenh.Size = New System.Drawing.Size(114, 22)
        Me.txtMa_Hzenh.TabIndex = 6
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(386, 99)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(77, 14)
        Me.Label43.TabIndex = 172
        Me.Label43.Text = "مدت مأموریت:"
        '
        'txtMa_Modat
        '
        Me.txtMa_Modat.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.txtMa_Modat.Location = New System.Drawing.Point(293, 95)
        Me.txtMa_Modat.Name = "txtMa_Modat"
        Me.txtMa_Modat.Size = New System.Drawing.Size(87, 22)
        Me.txtMa_Modat.TabIndex = 3
        Me.txtMa_Modat.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMa_Sharh
        '
        Me.txtMa_Sharh.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMa_Sharh.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMa_Sharh.FlatComboStyle = Component_Library.MaskTextBox.styles.Control
        Me.txtMa_Sharh.Location = New System.Drawing.Point(293, 136)
        Me.txtMa_Sharh.MaskType = Component_Library.MaskTextBox.Type.None
        Me.txtMa_Sharh.MaxFixLength = 0
        Me.txtMa_Sharh.MaxFloatLength = 0
        Me.txtMa_Sharh.MaxLength = 60
        Me.txtMa_Sharh.MaxValue = Nothing
        Me.txtMa_Sharh.MinValue = Nothing
        Me.txtMa_Sharh.MoveWithEnter = True
        Me.txtMa_Sharh.Name = "txtMa_Sharh"
        Me.txtMa_Sharh.Size = New System.Drawing.Size(319, 22)
        Me.txtMa_Sharh.TabIndex = 9
        '
        'Label44
        '
        Me.Label44.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(619, 140)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(54, 14)
        Me.Label44.TabIndex = 170
        Me.Label44.Text = "توضیحات:"
        '
        'txtMa_DateE
        '
        Me.txtMa_DateE.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMa_DateE.FlatComboStyle = Component_Library.PopupComboBox.styles.Control
        Me.txtMa_DateE.Location = New System.Drawing.Point(510, 95)
        Me.txtMa_DateE.MaskType = Component_Library.MaskTextBox.Type.LongDate
        Me.txtMa_DateE.MaxLength = 32767
        Me.txtMa_DateE.MoveWithEnter = True
        Me.txtMa_DateE.Name = "txtMa_DateE"
        Me.txtMa_DateE.ReadOnly = False
        Me.txtMa_DateE.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtMa_DateE.Size = New System.Drawing.Size(100, 24)
        Me.txtMa_DateE.TabIndex = 2
        '
        'Label45
        '
        Me.Label45.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(619, 99)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(66, 14)
        Me.Label45.TabIndex = 168
        Me.Label45.Text = "تاریخ خاتمه:"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtMa_DateS
        '
        Me.txtMa_DateS.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMa_DateS.FlatComboStyle = Component_Library.PopupComboBox.styles.Control
        Me.txtMa_DateS.Location = New System.Drawing.Point(510, 65)
        Me.txtMa_DateS.MaskType = Component_Library.MaskTextBox.Type.LongDate
        Me.txtMa_DateS.MaxLength = 32767
        Me.txtMa_DateS.MoveWithEnter = True
        Me.txtMa_DateS.Name = "txtMa_DateS"
        Me.txtMa_DateS.ReadOnly = False
        Me.txtMa_DateS.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtMa_DateS.Size = New System.Drawing.Size(100, 24)
        Me.txtMa_DateS.TabIndex = 1
        '
        'Label46
        '
        Me.Label46.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(619, 69)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(66, 14)
        Me.Label46.TabIndex = 166
        Me.Label46.Text = "تاریخ شروع:"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtMa_KindName
        '
        Me.txtMa_KindName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMa_KindName.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.txtMa_KindName.Location = New System.Drawing.Point(293, 32)
        Me.txtMa_KindName.Name = "txtMa_KindName"
        Me.txtMa_KindName.Size = New System.Drawing.Size(249, 23)
        Me.txtMa_KindName.TabIndex = 164
        Me.txtMa_KindName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMa_Kind
        '
        Me.txtMa_Kind.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMa_Kind.FlatComboStyle = Component_Library.PopupComboBox.styles.Control
        Me.txtMa_Kind.Location = New System.Drawing.Point(544, 32)
        Me.txtMa_Kind.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtMa_Kind.MaxLength = 2
        Me.txtMa_Kind.MoveWithEnter = False
        Me.txtMa_Kind.Name = "txtMa_Kind"
        Me.txtMa_Kind.ReadOnly = False
        Me.txtMa_Kind.Size = New System.Drawing.Size(68, 24)
        Me.txtMa_Kind.TabIndex = 0
        '
        'Label47
        '
        Me.Label47.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(619, 35)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(69, 14)
        Me.Label47.TabIndex = 163
        Me.Label47.Text = "نوع مأموریت:"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'grdMamoriat
        '
        Me.grdMamoriat.AlternatingBackColor = System.Drawing.Color.OldLace
        Me.grdMamoriat.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdMamoriat.BackColor = System.Drawing.Color.OldLace
        Me.grdMamoriat.BackgroundColor = System.Drawing.Color.LightGray
        Me.grdMamoriat.CaptionBackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(26, Byte), Integer))
        Me.grdMamoriat.CaptionForeColor = System.Drawing.Color.White
        Me.grdMamoriat.CaptionText = "ثبت مأموریت"
        Me.grdMamoriat.ColumnResize = -1
        Me.grdMamoriat.DataMember = ""
        Me.grdMamoriat.FlatMode = True
        Me.grdMamoriat.ForeColor = System.Drawing.Color.FromArgb(CType(CType(156, Byte), Integer), CType(CType(86, Byte), Integer), CType(CType(84, Byte), Integer))
        Me.grdMamoriat.GridLineColor = System.Drawing.Color.Tan
        Me.grdMamoriat.HeaderBackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.grdMamoriat.HeaderForeColor = System.Drawing.Color.White
        Me.grdMamoriat.LinkColor = System.Drawing.Color.Navy
        Me.grdMamoriat.Location = New System.Drawing.Point(5, 199)
        Me.grdMamoriat.MoveWithEnter = False
        Me.grdMamoriat.Name = "grdMamoriat"
        Me.grdMamoriat.ReadOnly = True
        Me.grdMamoriat.RowHeaderWidth = 16
        Me.grdMamoriat.SchemeColor = Component_Library.DataGridControl.Scheme.Standard
        Me.grdMamoriat.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(173, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.grdMamoriat.SelectionForeColor = System.Drawing.Color.BlanchedAlmond
        Me.grdMamoriat.SetColumnSize = 0
        Me.grdMamoriat.Size = New System.Drawing.Size(707, 234)
        Me.grdMamoriat.TabIndex = 143
        '
        'DataGridTableStyleControl4
        '
        Me.grdMamoriat.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyleControl4})
        Me.grdMamoriat.Tip = False
        Me.DataGridTableStyleControl4.AlternatingBackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.DataGridTableStyleControl4.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.DataGridTableStyleControl4.DataGrid = Me.grdMamoriat
        Me.DataGridTableStyleControl4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(104, Byte), Integer), CType(CType(13, Byte), Integer))
        Me.DataGridTableStyleControl4.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.colMaRadif, Me.colMaKindName, Me.colMaDateS, Me.colMaDateE, Me.colMaModat, Me.colMaMamoriyt, Me.colMaHzenh, Me.colMaKol, Me.colMaFlag})
        Me.DataGridTableStyleControl4.GridLineColor = System.Drawing.Color.Tan
        Me.DataGridTableStyleControl4.HeaderBackColor = System.Drawing.Color.FromArgb(CType(CType(148, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(18, Byte), Integer))
        Me.DataGridTableStyleControl4.HeaderForeColor = System.Drawing.Color.White
        Me.DataGridTableStyleControl4.RowHeaderWidth = 16
        Me.DataGridTableStyleControl4.SchemeColor = Component_Library.DataGridTableStyleControl.Scheme.BotGreen
        Me.DataGridTableStyleControl4.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(173, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.DataGridTableStyleControl4.SelectionForeColor = System.Drawing.Color.BlanchedAlmond
        '
        'colMaRadif
        '
        Me.colMaRadif.Format = ""
        Me.colMaRadif.FormatInfo = Nothing
        Me.colMaRadif.HeaderText = "ردیف"
        Me.colMaRadif.MappingName = "Radif"
        Me.colMaRadif.Width = 50
        '
        'colMaKindName
        '
        Me.colMaKindName.Format = ""
        Me.colMaKindName.FormatInfo = Nothing
        Me.colMaKindName.HeaderText = "نوع مأموریت"
        Me.colMaKindName.MappingName = "Mam_Name"
        Me.colMaKindName.NullText = ""
        Me.colMaKindName.Width = 75
        '
        'colMaDateS
        '
        Me.colMaDateS.Format = ""
        Me.colMaDateS.FormatInfo = Nothing
        Me.colMaDateS.HeaderText = "تاریخ شروع"
        Me.colMaDateS.MappingName = "Ma_DateS"
        Me.colMaDateS.NullText = ""
        Me.colMaDateS.Width = 75
        '
        'colMaDateE
        '
        Me.colMaDateE.Format = ""
        Me.colMaDateE.FormatInfo = Nothing
        Me.colMaDateE.HeaderText = "تاریخ خاتمه"
        Me.colMaDateE.MappingName = "Ma_DateE"
        Me.colMaDateE.NullText = ""
        Me.colMaDateE.Width = 75
        '
        'colMaModat
        '
        Me.colMaModat.Format = ""
        Me.colMaModat.FormatInfo = Nothing
        Me.colMaModat.HeaderText = "مدت"
        Me.colMaModat.MappingName = "Ma_Modat"
        Me.colMaModat.NullText = "0"
        Me.colMaModat.Width = 75
        '
        'colMaMamoriyt
        '
        Me.colMaMamoriyt.Format = "###,###.###"
        Me.colMaMamoriyt.FormatInfo = Nothing
        Me.colMaMamoriyt.HeaderText = "مبلغ مأموریت"
        Me.colMaMamoriyt.MappingName = "Ma_Mamoriat"
        Me.colMaMamoriyt.NullText = "0"
        Me.colMaMamoriyt.Width = 75
        '
        'colMaHzenh
        '
        Me.colMaHzenh.Format = "###,###.###"
        Me.colMaHzenh.FormatInfo = Nothing
        Me.colMaHzenh.HeaderText = "مبلغ هزینه سفر"
        Me.colMaHzenh.MappingName = "Ma_Hzenh"
        Me.colMaHzenh.NullText = "0"
        Me.colMaHzenh.Width = 75
        '
        'colMaKol
        '
        Me.colMaKol.Format = "###,###.###"
        Me.colMaKol.FormatInfo = Nothing
        Me.colMaKol.HeaderText = "مبلغ جمع ماموریت"
        Me.colMaKol.MappingName = "Ma_Kol"
        Me.colMaKol.Width = 75
        '
        'colMaFlag
        '
        Me.colMaFlag.HeaderText = "پرداخت"
        Me.colMaFlag.MappingName = "Ma_Flag"
        Me.colMaFlag.NullText = ""
        Me.colMaFlag.Width = 95
        '
        'tpTahsil
        '
        Me.tpTahsil.BackColor = System.Drawing.SystemColors.Control
        Me.tpTahsil.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tpTahsil.Controls.Add(Me.btnOKTahsil)
        Me.tpTahsil.Controls.Add(Me.chkTa_Khdmat)
        Me.tpTahsil.Controls.Add(Me.Label68)
        Me.tpTahsil.Controls.Add(Me.txtTa_Year)
        Me.tpTahsil.Controls.Add(Me.Label55)
        Me.tpTahsil.Controls.Add(Me.txtTa_Sharh)
        Me.tpTahsil.Controls.Add(Me.Label54)
        Me.tpTahsil.Controls.Add(Me.txtTa_Mahal)
        Me.tpTahsil.Controls.Add(Me.Label53)
        Me.tpTahsil.Controls.Add(Me.txtTa_Moadel)
    End Sub

End Class
