Partial Class empPersonly
    Inherits clsForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Me.tpTahsil.Controls.Add(Me.txtTa_DateE)
        Me.tpTahsil.Controls.Add(Me.Label51)
        Me.tpTahsil.Controls.Add(Me.txtTa_KindName)
        Me.tpTahsil.Controls.Add(Me.txtTa_Kind)
        Me.tpTahsil.Controls.Add(Me.Label52)
        Me.tpTahsil.Controls.Add(Me.grdTahsil)
        Me.tpTahsil.Location = New System.Drawing.Point(4, 26)
        Me.tpTahsil.Name = "tpTahsil"
        Me.tpTahsil.Padding = New System.Windows.Forms.Padding(3)
        Me.tpTahsil.Size = New System.Drawing.Size(718, 456)
        Me.tpTahsil.TabIndex = 2
        Me.tpTahsil.Text = "اطلاعات تحصیلی"
        Me.tpTahsil.UseVisualStyleBackColor = True
        '
        'btnOKTahsil
        '
        Me.btnOKTahsil.AutoSize = True
        Me.btnOKTahsil.BackColor = System.Drawing.Color.Salmon
        Me.btnOKTahsil.ForeColor = System.Drawing.Color.Maroon
        Me.btnOKTahsil.Location = New System.Drawing.Point(7, 169)
        Me.btnOKTahsil.MaskType = Component_Library.MaskButton.Type.None
        Me.btnOKTahsil.Name = "btnOKTahsil"
        Me.btnOKTahsil.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnOKTahsil.SchemeColor = Component_Library.MaskButton.Scheme.Pink
        Me.btnOKTahsil.Size = New System.Drawing.Size(106, 24)
        Me.btnOKTahsil.TabIndex = 6
        Me.btnOKTahsil.Text = "ثبت"
        Me.btnOKTahsil.UseVisualStyleBackColor = False
        '
        'chkTa_Khdmat
        '
        Me.chkTa_Khdmat.AutoSize = True
        Me.chkTa_Khdmat.Checked = True
        Me.chkTa_Khdmat.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkTa_Khdmat.Location = New System.Drawing.Point(200, 114)
        Me.chkTa_Khdmat.Name = "chkTa_Khdmat"
        Me.chkTa_Khdmat.Size = New System.Drawing.Size(83, 18)
        Me.chkTa_Khdmat.TabIndex = 4
        Me.chkTa_Khdmat.Text = "حین خدمت"
        Me.chkTa_Khdmat.UseVisualStyleBackColor = True
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(384, 60)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(35, 14)
        Me.Label68.TabIndex = 185
        Me.Label68.Text = "سال:"
        '
        'txtTa_Year
        '
        Me.txtTa_Year.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.txtTa_Year.Location = New System.Drawing.Point(337, 57)
        Me.txtTa_Year.Name = "txtTa_Year"
        Me.txtTa_Year.Size = New System.Drawing.Size(41, 22)
        Me.txtTa_Year.TabIndex = 2
        Me.txtTa_Year.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label55
        '
        Me.Label55.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(579, 146)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(54, 14)
        Me.Label55.TabIndex = 180
        Me.Label55.Text = "توضیحات:"
        '
        'txtTa_Sharh
        '
        Me.txtTa_Sharh.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTa_Sharh.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTa_Sharh.FlatComboStyle = Component_Library.MaskTextBox.styles.OfficeXP
        Me.txtTa_Sharh.Location = New System.Drawing.Point(138, 142)
        Me.txtTa_Sharh.MaskType = Component_Library.MaskTextBox.Type.None
        Me.txtTa_Sharh.MaxFixLength = 0
        Me.txtTa_Sharh.MaxFloatLength = 0
        Me.txtTa_Sharh.MaxLength = 60
        Me.txtTa_Sharh.MaxValue = Nothing
        Me.txtTa_Sharh.MinValue = Nothing
        Me.txtTa_Sharh.MoveWithEnter = True
        Me.txtTa_Sharh.Name = "txtTa_Sharh"
        Me.txtTa_Sharh.Size = New System.Drawing.Size(434, 22)
        Me.txtTa_Sharh.TabIndex = 5
        '
        'Label54
        '
        Me.Label54.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(579, 118)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(71, 14)
        Me.Label54.TabIndex = 178
        Me.Label54.Text = "محل تحصیل:"
        '
        'txtTa_Mahal
        '
        Me.txtTa_Mahal.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTa_Mahal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTa_Mahal.FlatComboStyle = Component_Library.MaskTextBox.styles.OfficeXP
        Me.txtTa_Mahal.Location = New System.Drawing.Point(338, 114)
        Me.txtTa_Mahal.MaskType = Component_Library.MaskTextBox.Type.None
        Me.txtTa_Mahal.MaxFixLength = 0
        Me.txtTa_Mahal.MaxFloatLength = 0
        Me.txtTa_Mahal.MaxLength = 30
        Me.txtTa_Mahal.MaxValue = Nothing
        Me.txtTa_Mahal.MinValue = Nothing
        Me.txtTa_Mahal.MoveWithEnter = True
        Me.txtTa_Mahal.Name = "txtTa_Mahal"
        Me.txtTa_Mahal.Size = New System.Drawing.Size(234, 22)
        Me.txtTa_Mahal.TabIndex = 3
        '
        'Label53
        '
        Me.Label53.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(579, 90)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(38, 14)
        Me.Label53.TabIndex = 176
        Me.Label53.Text = "معدل:"
        '
        'txtTa_Moadel
        '
        Me.txtTa_Moadel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTa_Moadel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTa_Moadel.FlatComboStyle = Component_Library.MaskTextBox.styles.OfficeXP
        Me.txtTa_Moadel.Location = New System.Drawing.Point(462, 86)
        Me.txtTa_Moadel.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtTa_Moadel.MaxFixLength = 2
        Me.txtTa_Moadel.MaxFloatLength = 2
        Me.txtTa_Moadel.MaxLength = 5
        Me.txtTa_Moadel.MaxValue = Nothing
        Me.txtTa_Moadel.MinValue = Nothing
        Me.txtTa_Moadel.MoveWithEnter = True
        Me.txtTa_Moadel.Name = "txtTa_Moadel"
        Me.txtTa_Moadel.Size = New System.Drawing.Size(110, 22)
        Me.txtTa_Moadel.TabIndex = 2
        '
        'txtTa_DateE
        '
        Me.txtTa_DateE.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTa_DateE.FlatComboStyle = Component_Library.PopupComboBox.styles.OfficeXP
        Me.txtTa_DateE.Location = New System.Drawing.Point(472, 56)
        Me.txtTa_DateE.MaskType = Component_Library.MaskTextBox.Type.LongDate
        Me.txtTa_DateE.MaxLength = 32767
        Me.txtTa_DateE.MoveWithEnter = True
        Me.txtTa_DateE.Name = "txtTa_DateE"
        Me.txtTa_DateE.ReadOnly = False
        Me.txtTa_DateE.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtTa_DateE.Size = New System.Drawing.Size(100, 24)
        Me.txtTa_DateE.TabIndex = 1
        '
        'Label51
        '
        Me.Label51.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(579, 60)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(55, 14)
        Me.Label51.TabIndex = 171
        Me.Label51.Text = "تاریخ اخذ:"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtTa_KindName
        '
        Me.txtTa_KindName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTa_KindName.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.txtTa_KindName.Location = New System.Drawing.Point(283, 23)
        Me.txtTa_KindName.Name = "txtTa_KindName"
        Me.txtTa_KindName.Size = New System.Drawing.Size(219, 22)
        Me.txtTa_KindName.TabIndex = 169
        Me.txtTa_KindName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtTa_Kind
        '
        Me.txtTa_Kind.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTa_Kind.FlatComboStyle = Component_Library.PopupComboBox.styles.OfficeXP
        Me.txtTa_Kind.Location = New System.Drawing.Point(504, 23)
        Me.txtTa_Kind.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtTa_Kind.MaxLength = 2
        Me.txtTa_Kind.MoveWithEnter = False
        Me.txtTa_Kind.Name = "txtTa_Kind"
        Me.txtTa_Kind.ReadOnly = False
        Me.txtTa_Kind.Size = New System.Drawing.Size(68, 24)
        Me.txtTa_Kind.TabIndex = 0
        '
        'Label52
        '
        Me.Label52.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(579, 27)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(102, 14)
        Me.Label52.TabIndex = 168
        Me.Label52.Text = "نوع مدرک تحصیلی:"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'grdTahsil
        '
        Me.grdTahsil.AlternatingBackColor = System.Drawing.Color.OldLace
        Me.grdTahsil.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdTahsil.BackColor = System.Drawing.Color.OldLace
        Me.grdTahsil.BackgroundColor = System.Drawing.Color.LightGray
        Me.grdTahsil.CaptionBackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(26, Byte), Integer))
        Me.grdTahsil.CaptionForeColor = System.Drawing.Color.White
        Me.grdTahsil.CaptionText = "اطلاعات تحصیلی"
        Me.grdTahsil.ColumnResize = -1
        Me.grdTahsil.DataMember = ""
        Me.grdTahsil.FlatMode = True
        Me.grdTahsil.ForeColor = System.Drawing.Color.FromArgb(CType(CType(156, Byte), Integer), CType(CType(86, Byte), Integer), CType(CType(84, Byte), Integer))
        Me.grdTahsil.GridLineColor = System.Drawing.Color.Tan
        Me.grdTahsil.HeaderBackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.grdTahsil.HeaderForeColor = System.Drawing.Color.White
        Me.grdTahsil.LinkColor = System.Drawing.Color.Navy
        Me.grdTahsil.Location = New System.Drawing.Point(5, 199)
        Me.grdTahsil.MoveWithEnter = False
        Me.grdTahsil.Name = "grdTahsil"
        Me.grdTahsil.ReadOnly = True
        Me.grdTahsil.RowHeaderWidth = 16
        Me.grdTahsil.SchemeColor = Component_Library.DataGridControl.Scheme.Pink
        Me.grdTahsil.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(173, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.grdTahsil.SelectionForeColor = System.Drawing.Color.BlanchedAlmond
        Me.grdTahsil.SetColumnSize = 0
        Me.grdTahsil.Size = New System.Drawing.Size(707, 234)
        Me.grdTahsil.TabIndex = 143
        Me.grdTahsil.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyleControl5})
        Me.grdTahsil.Tip = False
        '
        'DataGridTableStyleControl5
        '
        Me.DataGridTableStyleControl5.AlternatingBackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.DataGridTableStyleControl5.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.DataGridTableStyleControl5.DataGrid = Me.grdTahsil
        Me.DataGridTableStyleControl5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(104, Byte), Integer), CType(CType(13, Byte), Integer))
        Me.DataGridTableStyleControl5.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.colTaRadif, Me.colTaKindName, Me.colTaYear, Me.colTaMoadel, Me.colTaDateE, Me.colTaMohal, Me.colTaKhdmat, Me.colTaSharh})
        Me.DataGridTableStyleControl5.GridLineColor = System.Drawing.Color.Tan
        Me.DataGridTableStyleControl5.HeaderBackColor = System.Drawing.Color.FromArgb(CType(CType(148, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(18, Byte), Integer))
        Me.DataGridTableStyleControl5.HeaderForeColor = System.Drawing.Color.White
        Me.DataGridTableStyleControl5.RowHeaderWidth = 16
        Me.DataGridTableStyleControl5.SchemeColor = Component_Library.DataGridTableStyleControl.Scheme.Pink
        Me.DataGridTableStyleControl5.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(173, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.DataGridTableStyleControl5.SelectionForeColor = System.Drawing.Color.BlanchedAlmond
        '
        'colTaRadif
        '
        Me.colTaRadif.Format = ""
        Me.colTaRadif.FormatInfo = Nothing
        Me.colTaRadif.HeaderText = "ردیف"
        Me.colTaRadif.MappingName = "Radif"
        Me.colTaRadif.NullText = ""
        Me.colTaRadif.Width = 50
        '
        'colTaKindName
        '
        Me.colTaKindName.Format = ""
        Me.colTaKindName.FormatInfo = Nothing
        Me.colTaKindName.HeaderText = "مدرک تحصیلی"
        Me.colTaKindName.MappingName = "Mad_Name"
        Me.colTaKindName.NullText = ""
        Me.colTaKindName.Width = 80
        '
        'colTaYear
        '
        Me.colTaYear.Format = ""
        Me.colTaYear.FormatInfo = Nothing
        Me.colTaYear.HeaderText = "سال اخذ"
        Me.colTaYear.MappingName = "Ta_Year"
        Me.colTaYear.NullText = ""
        Me.colTaYear.Width = 50
        '
        'colTaMoadel
        '
        Me.colTaMoadel.Format = ""
        Me.colTaMoadel.FormatInfo = Nothing
        Me.colTaMoadel.HeaderText = "معدل"
        Me.colTaMoadel.MappingName = "Ta_Moadel"
        Me.colTaMoadel.NullText = ""
        Me.colTaMoadel.Width = 60
        '
        'colTaDateE
        '
        Me.colTaDateE.Format = ""
        Me.colTaDateE.FormatInfo = Nothing
        Me.colTaDateE.HeaderText = "تاریخ اخذ"
        Me.colTaDateE.MappingName = "Ta_DateE"
        Me.colTaDateE.NullText = ""
        Me.colTaDateE.Width = 70
        '
        'colTaMohal
        '
        Me.colTaMohal.Format = ""
        Me.colTaMohal.FormatInfo = Nothing
        Me.colTaMohal.HeaderText = "محل تحصیل"
        Me.colTaMohal.MappingName = "Ta_Mahal"
        Me.colTaMohal.NullText = ""
        Me.colTaMohal.Width = 90
        '
        'colTaKhdmat
        '
        Me.colTaKhdmat.HeaderText = "حین خدمت"
        Me.colTaKhdmat.MappingName = "Ta_Khdmat"
        Me.colTaKhdmat.NullText = ""
        Me.colTaKhdmat.Width = 70
        '
        'colTaSharh
        '
        Me.colTaSharh.Format = ""
        Me.colTaSharh.FormatInfo = Nothing
        Me.colTaSharh.HeaderText = "شرح"
        Me.colTaSharh.MappingName = "Ta_Shrh"
        Me.colTaSharh.NullText = ""
        Me.colTaSharh.Width = 200
        '
        'tpAmozesh
        '
        Me.tpAmozesh.BackColor = System.Drawing.SystemColors.Control
        Me.tpAmozesh.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tpAmozesh.Controls.Add(Me.btnOKAmozesh)
        Me.tpAmozesh.Controls.Add(Me.txtAm_DateS)
        Me.tpAmozesh.Controls.Add(Me.txtAm_Moasese)
        Me.tpAmozesh.Controls.Add(Me.txtAm_Mhal)
        Me.tpAmozesh.Controls.Add(Me.txtAm_Name)
        Me.tpAmozesh.Controls.Add(Me.Label65)
        Me.tpAmozesh.Controls.Add(Me.txtAm_No)
        Me.tpAmozesh.Controls.Add(Me.Label64)
        Me.tpAmozesh.Controls.Add(Me.txtAM_Hours)
        Me.tpAmozesh.Controls.Add(Me.chkAm_Final)
        Me.tpAmozesh.Controls.Add(Me.Label63)
        Me.tpAmozesh.Controls.Add(Me.Label62)
        Me.tpAmozesh.Controls.Add(Me.rdbAm_ArtbatN)
        Me.tpAmozesh.Controls.Add(Me.rdbAm_ArtbatY)
        Me.tpAmozesh.Controls.Add(Me.Label61)
        Me.tpAmozesh.Controls.Add(Me.Label60)
        Me.tpAmozesh.Controls.Add(Me.Label59)
        Me.tpAmozesh.Controls.Add(Me.txtAm_DateE)
        Me.tpAmozesh.Controls.Add(Me.Label57)
        Me.tpAmozesh.Controls.Add(Me.Label58)
        Me.tpAmozesh.Controls.Add(Me.Label56)
        Me.tpAmozesh.Controls.Add(Me.txtAm_Sharh)
        Me.tpAmozesh.Controls.Add(Me.grdAmozesh)
        Me.tpAmozesh.Location = New System.Drawing.Point(4, 26)
        Me.tpAmozesh.Name = "tpAmozesh"
        Me.tpAmozesh.Padding = New System.Windows.Forms.Padding(3)
        Me.tpAmozesh.Size = New System.Drawing.Size(718, 456)
        Me.tpAmozesh.TabIndex = 1
        Me.tpAmozesh.Text = "دوره های آموزشی"
        Me.tpAmozesh.UseVisualStyleBackColor = True
        '
        'btnOKAmozesh
        '
        Me.btnOKAmozesh.AutoSize = True
        Me.btnOKAmozesh.BackColor = System.Drawing.Color.Salmon
        Me.btnOKAmozesh.ForeColor = System.Drawing.Color.Maroon
        Me.btnOKAmozesh.Location = New System.Drawing.Point(7, 169)
        Me.btnOKAmozesh.MaskType = Component_Library.MaskButton.Type.None
        Me.btnOKAmozesh.Name = "btnOKAmozesh"
        Me.btnOKAmozesh.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnOKAmozesh.SchemeColor = Component_Library.MaskButton.Scheme.Pink
        Me.btnOKAmozesh.Size = New System.Drawing.Size(106, 24)
        Me.btnOKAmozesh.TabIndex = 10
        Me.btnOKAmozesh.Text = "ثبت"
        Me.btnOKAmozesh.UseVisualStyleBackColor = False
        '
        'txtAm_DateS
        '
        Me.txtAm_DateS.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAm_DateS.FlatComboStyle = Component_Library.PopupComboBox.styles.OfficeXP
        Me.txtAm_DateS.Location = New System.Drawing.Point(493, 107)
        Me.txtAm_DateS.MaskType = Component_Library.MaskTextBox.Type.LongDate
        Me.txtAm_DateS.MaxLength = 32767
        Me.txtAm_DateS.MoveWithEnter = True
        Me.txtAm_DateS.Name = "txtAm_DateS"
        Me.txtAm_DateS.ReadOnly = False
        Me.txtAm_DateS.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtAm_DateS.Size = New System.Drawing.Size(116, 24)
        Me.txtAm_DateS.TabIndex = 3
        '
        'txtAm_Moasese
        '
        Me.txtAm_Moasese.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAm_Moasese.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAm_Moasese.FlatComboStyle = Component_Library.MaskTextBox.styles.OfficeXP
        Me.txtAm_Moasese.Location = New System.Drawing.Point(419, 76)
        Me.txtAm_Moasese.MaskType = Component_Library.MaskTextBox.Type.None
        Me.txtAm_Moasese.MaxFixLength = 0
        Me.txtAm_Moasese.MaxFloatLength = 0
        Me.txtAm_Moasese.MaxLength = 30
        Me.txtAm_Moasese.MaxValue = Nothing
        Me.txtAm_Moasese.MinValue = Nothing
        Me.txtAm_Moasese.MoveWithEnter = False
        Me.txtAm_Moasese.Name = "txtAm_Moasese"
        Me.txtAm_Moasese.Size = New System.Drawing.Size(189, 22)
        Me.txtAm_Moasese.TabIndex = 2
        Me.txtAm_Moasese.Tag = ""
        '
        'txtAm_Mhal
        '
        Me.txtAm_Mhal.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAm_Mhal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAm_Mhal.FlatComboStyle = Component_Library.MaskTextBox.styles.OfficeXP
        Me.txtAm_Mhal.Location = New System.Drawing.Point(419, 48)
        Me.txtAm_Mhal.MaskType = Component_Library.MaskTextBox.Type.None
        Me.txtAm_Mhal.MaxFixLength = 0
        Me.txtAm_Mhal.MaxFloatLength = 0
        Me.txtAm_Mhal.MaxLength = 30
        Me.txtAm_Mhal.MaxValue = Nothing
        Me.txtAm_Mhal.MinValue = Nothing
        Me.txtAm_Mhal.MoveWithEnter = False
        Me.txtAm_Mhal.Name = "txtAm_Mhal"
        Me.txtAm_Mhal.Size = New System.Drawing.Size(190, 22)
        Me.txtAm_Mhal.TabIndex = 1
        '
        'txtAm_Name
        '
        Me.txtAm_Name.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAm_Name.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAm_Name.FlatComboStyle = Component_Library.MaskTextBox.styles.OfficeXP
        Me.txtAm_Name.Location = New System.Drawing.Point(419, 21)
        Me.txtAm_Name.MaskType = Component_Library.MaskTextBox.Type.None
        Me.txtAm_Name.MaxFixLength = 0
        Me.txtAm_Name.MaxFloatLength = 0
        Me.txtAm_Name.MaxLength = 30
        Me.txtAm_Name.MaxValue = Nothing
        Me.txtAm_Name.MinValue = Nothing
        Me.txtAm_Name.MoveWithEnter = False
        Me.txtAm_Name.Name = "txtAm_Name"
        Me.txtAm_Name.Size = New System.Drawing.Size(189, 22)
        Me.txtAm_Name.TabIndex = 0
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Location = New System.Drawing.Point(138, 53)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(32, 14)
        Me.Label65.TabIndex = 210
        Me.Label65.Text = "نمره:"
        '
        'txtAm_No
        '
        Me.txtAm_No.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAm_No.FlatComboStyle = Component_Library.MaskTextBox.styles.OfficeXP
        Me.txtAm_No.Location = New System.Drawing.Point(43, 49)
        Me.txtAm_No.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtAm_No.MaxFixLength = 2
        Me.txtAm_No.MaxFloatLength = 2
        Me.txtAm_No.MaxLength = 5
        Me.txtAm_No.MaxValue = Nothing
        Me.txtAm_No.MinValue = Nothing
        Me.txtAm_No.MoveWithEnter = True
        Me.txtAm_No.Name = "txtAm_No"
        Me.txtAm_No.Size = New System.Drawing.Size(88, 22)
        Me.txtAm_No.TabIndex = 8
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(138, 25)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(111, 14)
        Me.Label64.TabIndex = 208
        Me.Label64.Text = "مدت دوره به ساعت:"
        '
        'txtAM_Hours
        '
        Me.txtAM_Hours.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAM_Hours.FlatComboStyle = Component_Library.MaskTextBox.styles.OfficeXP
        Me.txtAM_Hours.Location = New System.Drawing.Point(43, 21)
        Me.txtAM_Hours.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtAM_Hours.MaxFixLength = 0
        Me.txtAM_Hours.MaxFloatLength = 0
        Me.txtAM_Hours.MaxLength = 4
        Me.txtAM_Hours.MaxValue = Nothing
        Me.txtAM_Hours.MinValue = Nothing
        Me.txtAM_Hours.MoveWithEnter = True
        Me.txtAM_Hours.Name = "txtAM_Hours"
        Me.txtAM_Hours.Size = New System.Drawing.Size(88, 22)
        Me.txtAM_Hours.TabIndex = 7
        '
        'chkAm_Final
        '
        Me.chkAm_Final.AutoSize = True
        Me.chkAm_Final.Checked = True
        Me.chkAm_Final.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkAm_Final.Location = New System.Drawing.Point(81, 79)
        Me.chkAm_Final.Name = "chkAm_Final"
        Me.chkAm_Final.Size = New System.Drawing.Size(48, 18)
        Me.chkAm_Final.TabIndex = 9
        Me.chkAm_Final.Text = "قبول"
        Me.chkAm_Final.UseVisualStyleBackColor = True
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(138, 81)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(37, 14)
        Me.Label63.TabIndex = 205
        Me.Label63.Text = "نتیجه:"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(138, 105)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(110, 14)
        Me.Label62.TabIndex = 204
        Me.Label62.Text = "ارتباط با شغل فعلی:"
        '
        'rdbAm_ArtbatN
        '
        Me.rdbAm_ArtbatN.AutoSize = True
        Me.rdbAm_ArtbatN.Location = New System.Drawing.Point(28, 103)
        Me.rdbAm_ArtbatN.Name = "rdbAm_ArtbatN"
        Me.rdbAm_ArtbatN.Size = New System.Drawing.Size(48, 18)
        Me.rdbAm_ArtbatN.TabIndex = 11
        Me.rdbAm_ArtbatN.Text = "ندارد"
        Me.rdbAm_ArtbatN.UseVisualStyleBackColor = True
        '
        'rdbAm_ArtbatY
        '
        Me.rdbAm_ArtbatY.AutoSize = True
        Me.rdbAm_ArtbatY.Checked = True
        Me.rdbAm_ArtbatY.Location = New System.Drawing.Point(85, 103)
        Me.rdbAm_ArtbatY.Name = "rdbAm_ArtbatY"
        Me.rdbAm_ArtbatY.Size = New System.Drawing.Size(44, 18)
        Me.rdbAm_ArtbatY.TabIndex = 10
        Me.rdbAm_ArtbatY.TabStop = True
        Me.rdbAm_ArtbatY.Text = "دارد"
        Me.rdbAm_ArtbatY.UseVisualStyleBackColor = True
        '
        'Label61
        '
        Me.Label61.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(616, 81)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(72, 14)
        Me.Label61.TabIndex = 201
        Me.Label61.Text = "نام مؤسسه:"
        '
        'Label60
        '
        Me.Label60.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(616, 25)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(50, 14)
        Me.Label60.TabIndex = 199
        Me.Label60.Text = "نام دوره:"
        '
        'Label59
        '
        Me.Label59.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(616, 53)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(59, 14)
        Me.Label59.TabIndex = 197
        Me.Label59.Text = "محل دوره:"
        '
        'txtAm_DateE
        '
        Me.txtAm_DateE.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAm_DateE.FlatComboStyle = Component_Library.PopupComboBox.styles.OfficeXP
        Me.txtAm_DateE.Location = New System.Drawing.Point(493, 138)
        Me.txtAm_DateE.MaskType = Component_Library.MaskTextBox.Type.LongDate
        Me.txtAm_DateE.MaxLength = 32767
        Me.txtAm_DateE.MoveWithEnter = True
        Me.txtAm_DateE.Name = "txtAm_DateE"
        Me.txtAm_DateE.ReadOnly = False
        Me.txtAm_DateE.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtAm_DateE.Size = New System.Drawing.Size(116, 24)
        Me.txtAm_DateE.TabIndex = 4
        '
        'Label57
        '
        Me.Label57.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(619, 142)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(66, 14)
        Me.Label57.TabIndex = 195
        Me.Label57.Text = "تاریخ خاتمه:"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label58
        '
        Me.Label58.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(619, 112)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(66, 14)
        Me.Label58.TabIndex = 193
        Me.Label58.Text = "تاریخ شروع:"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label56
        '
        Me.Label56.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(616, 172)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(54, 14)
        Me.Label56.TabIndex = 191
        Me.Label56.Text = "توضیحات:"
        '
        'txtAm_Sharh
        '
        Me.txtAm_Sharh.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAm_Sharh.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAm_Sharh.FlatComboStyle = Component_Library.MaskTextBox.styles.OfficeXP
        Me.txtAm_Sharh.Location = New System.Drawing.Point(211, 167)
        Me.txtAm_Sharh.MaskType = Component_Library.MaskTextBox.Type.None
        Me.txtAm_Sharh.MaxFixLength = 0
        Me.txtAm_Sharh.MaxFloatLength = 0
        Me.txtAm_Sharh.MaxLength = 60
        Me.txtAm_Sharh.MaxValue = Nothing
        Me.txtAm_Sharh.MinValue = Nothing
        Me.txtAm_Sharh.MoveWithEnter = True
        Me.txtAm_Sharh.Name = "txtAm_Sharh"
        Me.txtAm_Sharh.Size = New System.Drawing.Size(398, 22)
        Me.txtAm_Sharh.TabIndex = 12
        '
        'grdAmozesh
        '
        Me.grdAmozesh.AlternatingBackColor = System.Drawing.Color.OldLace
        Me.grdAmozesh.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdAmozesh.BackColor = System.Drawing.Color.OldLace
        Me.grdAmozesh.BackgroundColor = System.Drawing.Color.LightGray
        Me.grdAmozesh.CaptionBackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(26, Byte), Integer))
        Me.grdAmozesh.CaptionForeColor = System.Drawing.Color.White
        Me.grdAmozesh.CaptionText = "دوره های آموزشی"
        Me.grdAmozesh.ColumnResize = 1
        Me.grdAmozesh.DataMember = ""
        Me.grdAmozesh.FlatMode = True
        Me.grdAmozesh.ForeColor = System.Drawing.Color.FromArgb(CType(CType(156, Byte), Integer), CType(CType(86, Byte), Integer), CType(CType(84, Byte), Integer))
        Me.grdAmozesh.GridLineColor = System.Drawing.Color.Tan
        Me.grdAmozesh.HeaderBackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.grdAmozesh.HeaderForeColor = System.Drawing.Color.White
        Me.grdAmozesh.LinkColor = System.Drawing.Color.Navy
        Me.grdAmozesh.Location = New System.Drawing.Point(5, 199)
        Me.grdAmozesh.MoveWithEnter = False
        Me.grdAmozesh.Name = "grdAmozesh"
        Me.grdAmozesh.ReadOnly = True
        Me.grdAmozesh.RowHeaderWidth = 16
        Me.grdAmozesh.SchemeColor = Component_Library.DataGridControl.Scheme.Pink
        Me.grdAmozesh.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(173, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.grdAmozesh.SelectionForeColor = System.Drawing.Color.BlanchedAlmond
        Me.grdAmozesh.SetColumnSize = 0
        Me.grdAmozesh.Size = New System.Drawing.Size(707, 234)
        Me.grdAmozesh.TabIndex = 143
        Me.grdAmozesh.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyleControl6})
        Me.grdAmozesh.Tip = False
        '
        'DataGridTableStyleControl6
        '
        Me.DataGridTableStyleControl6.AlternatingBackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.DataGridTableStyleControl6.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.DataGridTableStyleControl6.DataGrid = Me.grdAmozesh
        Me.DataGridTableStyleControl6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(104, Byte), Integer), CType(CType(13, Byte), Integer))
        Me.DataGridTableStyleControl6.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.colAmRadif, Me.colAmName, Me.colAmDateS, Me.colAmDateE, Me.colAmRoz, Me.colAmArtbat, Me.colAmNo, Me.colAmFinal})
        Me.DataGridTableStyleControl6.GridLineColor = System.Drawing.Color.Tan
        Me.DataGridTableStyleControl6.HeaderBackColor = System.Drawing.Color.FromArgb(CType(CType(148, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(18, Byte), Integer))
        Me.DataGridTableStyleControl6.HeaderForeColor = System.Drawing.Color.White
        Me.DataGridTableStyleControl6.RowHeaderWidth = 16
        Me.DataGridTableStyleControl6.SchemeColor = Component_Library.DataGridTableStyleControl.Scheme.Pink
        Me.DataGridTableStyleControl6.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(173, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.DataGridTableStyleControl6.SelectionForeColor = System.Drawing.Color.BlanchedAlmond
        '
        'colAmRadif
        '
        Me.colAmRadif.Format = ""
        Me.colAmRadif.FormatInfo = Nothing
        Me.colAmRadif.HeaderText = "ردیف"
        Me.colAmRadif.MappingName = "Radif"
        Me.colAmRadif.NullText = ""
        Me.colAmRadif.Width = 50
        '
        'colAmName
        '
        Me.colAmName.Format = ""
        Me.colAmName.FormatInfo = Nothing
        Me.colAmName.HeaderText = "نام دوره"
        Me.colAmName.MappingName = "Am_Name"
        Me.colAmName.NullText = ""
        Me.colAmName.Width = 170
        '
        'colAmDateS
        '
        Me.colAmDateS.Format = ""
        Me.colAmDateS.FormatInfo = Nothing
        Me.colAmDateS.HeaderText = "شروع"
        Me.colAmDateS.MappingName = "Am_DateS"
        Me.colAmDateS.NullText = ""
        Me.colAmDateS.Width = 75
        '
        'colAmDateE
        '
        Me.colAmDateE.Format = ""
        Me.colAmDateE.FormatInfo = Nothing
        Me.colAmDateE.HeaderText = "خاتمه"
        Me.colAmDateE.MappingName = "Am_DateE"
        Me.colAmDateE.NullText = ""
        Me.colAmDateE.Width = 75
        '
        'colAmRoz
        '
        Me.colAmRoz.Format = ""
        Me.colAmRoz.FormatInfo = Nothing
        Me.colAmRoz.HeaderText = "مدت به ساعت"
        Me.colAmRoz.MappingName = "AM_Hours"
        Me.colAmRoz.NullText = ""
        Me.colAmRoz.Width = 75
        '
        'colAmArtbat
        '
        Me.colAmArtbat.HeaderText = "ارتباط با شغل"
        Me.colAmArtbat.MappingName = "Am_Artbat"
        Me.colAmArtbat.NullText = ""
        Me.colAmArtbat.Width = 75
        '
        'colAmNo
        '
        Me.colAmNo.Format = ""
        Me.colAmNo.FormatInfo = Nothing
        Me.colAmNo.HeaderText = "نمره"
        Me.colAmNo.MappingName = "Am_No"
        Me.colAmNo.NullText = ""
        Me.colAmNo.Width = 75
        '
        'colAmFinal
        '
        Me.colAmFinal.HeaderText = "نتیجه"
        Me.colAmFinal.MappingName = "Am_Final"
        Me.colAmFinal.NullText = ""
        Me.colAmFinal.Width = 75
        '
        'tpLbaskar
        '
        Me.tpLbaskar.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tpLbaskar.Controls.Add(Me.Label77)
        Me.tpLbaskar.Controls.Add(Me.txtL_Name)
        Me.tpLbaskar.Controls.Add(Me.btnOKLbaskar)
        Me.tpLbaskar.Controls.Add(Me.Label75)
        Me.tpLbaskar.Controls.Add(Me.txtL_Shrh)
        Me.tpLbaskar.Controls.Add(Me.txtL_DateP)
        Me.tpLbaskar.Controls.Add(Me.Label74)
        Me.tpLbaskar.Controls.Add(Me.txtL_DateD)
        Me.tpLbaskar.Controls.Add(Me.Label73)
        Me.tpLbaskar.Controls.Add(Me.txtLVahed)
        Me.tpLbaskar.Controls.Add(Me.grdLbaskar)
        Me.tpLbaskar.Controls.Add(Me.txtL_No)
        Me.tpLbaskar.Controls.Add(Me.Label69)
        Me.tpLbaskar.Location = New System.Drawing.Point(4, 26)
        Me.tpLbaskar.Name = "tpLbaskar"
        Me.tpLbaskar.Padding = New System.Windows.Forms.Padding(3)
        Me.tpLbaskar.Size = New System.Drawing.Size(718, 456)
        Me.tpLbaskar.TabIndex = 8
        Me.tpLbaskar.Text = "لوازم کار و لباس"
        Me.tpLbaskar.UseVisualStyleBackColor = True
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Location = New System.Drawing.Point(197, 35)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(52, 14)
        Me.Label77.TabIndex = 202
        Me.Label77.Text = "نام واحد:"
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtL_Name
        '
        Me.txtL_Name.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtL_Name.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.txtL_Name.Location = New System.Drawing.Point(301, 32)
        Me.txtL_Name.Name = "txtL_Name"
        Me.txtL_Name.Size = New System.Drawing.Size(236, 23)
        Me.txtL_Name.TabIndex = 201
        Me.txtL_Name.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnOKLbaskar
        '
        Me.btnOKLbaskar.AutoSize = True
        Me.btnOKLbaskar.BackColor = System.Drawing.Color.Salmon
        Me.btnOKLbaskar.ForeColor = System.Drawing.Color.Maroon
        Me.btnOKLbaskar.Location = New System.Drawing.Point(7, 169)
        Me.btnOKLbaskar.MaskType = Component_Library.MaskButton.Type.None
        Me.btnOKLbaskar.Name = "btnOKLbaskar"
        Me.btnOKLbaskar.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnOKLbaskar.SchemeColor = Component_Library.MaskButton.Scheme.Pink
        Me.btnOKLbaskar.Size = New System.Drawing.Size(106, 24)
        Me.btnOKLbaskar.TabIndex = 4
        Me.btnOKLbaskar.Text = "ثبت"
        Me.btnOKLbaskar.UseVisualStyleBackColor = False
        '
        'Label75
        '
        Me.Label75.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label75.AutoSize = True
        Me.Label75.Location = New System.Drawing.Point(618, 135)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(54, 14)
        Me.Label75.TabIndex = 200
        Me.Label75.Text = "توضیحات:"
        '
        'txtL_Shrh
        '
        Me.txtL_Shrh.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtL_Shrh.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtL_Shrh.FlatComboStyle = Component_Library.MaskTextBox.styles.OfficeXP
        Me.txtL_Shrh.Location = New System.Drawing.Point(210, 131)
        Me.txtL_Shrh.MaskType = Component_Library.MaskTextBox.Type.None
        Me.txtL_Shrh.MaxFixLength = 0
        Me.txtL_Shrh.MaxFloatLength = 0
        Me.txtL_Shrh.MaxLength = 60
        Me.txtL_Shrh.MaxValue = Nothing
        Me.txtL_Shrh.MinValue = Nothing
        Me.txtL_Shrh.MoveWithEnter = True
        Me.txtL_Shrh.Name = "txtL_Shrh"
        Me.txtL_Shrh.Size = New System.Drawing.Size(398, 22)
        Me.txtL_Shrh.TabIndex = 3
        '
        'txtL_DateP
        '
        Me.txtL_DateP.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtL_DateP.FlatComboStyle = Component_Library.PopupComboBox.styles.OfficeXP
        Me.txtL_DateP.Location = New System.Drawing.Point(492, 98)
        Me.txtL_DateP.MaskType = Component_Library.MaskTextBox.Type.LongDate
        Me.txtL_DateP.MaxLength = 32767
        Me.txtL_DateP.MoveWithEnter = True
        Me.txtL_DateP.Name = "txtL_DateP"
        Me.txtL_DateP.ReadOnly = False
        Me.txtL_DateP.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtL_DateP.Size = New System.Drawing.Size(116, 24)
        Me.txtL_DateP.TabIndex = 2
        '
        'Label74
        '
        Me.Label74.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label74.AutoSize = True
        Me.Label74.Location = New System.Drawing.Point(618, 102)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(65, 14)
        Me.Label74.TabIndex = 197
        Me.Label74.Text = "تاریخ تحویل:"
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtL_DateD
        '
        Me.txtL_DateD.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtL_DateD.FlatComboStyle = Component_Library.PopupComboBox.styles.OfficeXP
        Me.txtL_DateD.Location = New System.Drawing.Point(492, 65)
        Me.txtL_DateD.MaskType = Component_Library.MaskTextBox.Type.LongDate
        Me.txtL_DateD.MaxLength = 32767
        Me.txtL_DateD.MoveWithEnter = True
        Me.txtL_DateD.Name = "txtL_DateD"
        Me.txtL_DateD.ReadOnly = False
        Me.txtL_DateD.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtL_DateD.Size = New System.Drawing.Size(116, 24)
        Me.txtL_DateD.TabIndex = 1
        '
        'Label73
        '
        Me.Label73.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label73.AutoSize = True
        Me.Label73.Location = New System.Drawing.Point(618, 68)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(70, 14)
        Me.Label73.TabIndex = 195
        Me.Label73.Text = "تاریخ دریافت:"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtLVahed
        '
        Me.txtLVahed.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.txtLVahed.Location = New System.Drawing.Point(19, 32)
        Me.txtLVahed.Name = "txtLVahed"
        Me.txtLVahed.Size = New System.Drawing.Size(169, 23)
        Me.txtLVahed.TabIndex = 174
        Me.txtLVahed.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'grdLbaskar
        '
        Me.grdLbaskar.AlternatingBackColor = System.Drawing.Color.OldLace
        Me.grdLbaskar.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdLbaskar.BackColor = System.Drawing.Color.OldLace
        Me.grdLbaskar.BackgroundColor = System.Drawing.Color.LightGray
        Me.grdLbaskar.CaptionBackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(26, Byte), Integer))
        Me.grdLbaskar.CaptionForeColor = System.Drawing.Color.White
        Me.grdLbaskar.CaptionText = "لوازم کار و لباس"
        Me.grdLbaskar.ColumnResize = -1
        Me.grdLbaskar.DataMember = ""
        Me.grdLbaskar.FlatMode = True
        Me.grdLbaskar.ForeColor = System.Drawing.Color.FromArgb(CType(CType(156, Byte), Integer), CType(CType(86, Byte), Integer), CType(CType(84, Byte), Integer))
        Me.grdLbaskar.GridLineColor = System.Drawing.Color.Tan
        Me.grdLbaskar.HeaderBackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.grdLbaskar.HeaderForeColor = System.Drawing.Color.White
        Me.grdLbaskar.LinkColor = System.Drawing.Color.Navy
        Me.grdLbaskar.Location = New System.Drawing.Point(5, 199)
        Me.grdLbaskar.MoveWithEnter = False
        Me.grdLbaskar.Name = "grdLbaskar"
        Me.grdLbaskar.ReadOnly = True
        Me.grdLbaskar.RowHeaderWidth = 16
        Me.grdLbaskar.SchemeColor = Component_Library.DataGridControl.Scheme.Pink
        Me.grdLbaskar.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(173, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.grdLbaskar.SelectionForeColor = System.Drawing.Color.BlanchedAlmond
        Me.grdLbaskar.SetColumnSize = 0
    End Sub

End Class
