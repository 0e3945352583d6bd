Partial Class empPersonly
    Inherits clsForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        'txtMhartName
        Me.txtMhartName.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.txtMhartName.Location = New System.Drawing.Point(338, 156)
        Me.txtMhartName.Name = "txtMhartName"
        Me.txtMhartName.Size = New System.Drawing.Size(155, 22)
        Me.txtMhartName.TabIndex = 152
        Me.txtMhartName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'txtMhart
        Me.txtMhart.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMhart.FlatComboStyle = Component_Library.PopupComboBox.styles.Sunken
        Me.txtMhart.Location = New System.Drawing.Point(495, 156)
        Me.txtMhart.MaskType = Component_Library.MaskTextBox.Type.Digit
        Me.txtMhart.MaxLength = 3
        Me.txtMhart.MoveWithEnter = False
        Me.txtMhart.Name = "txtMhart"
        Me.txtMhart.ReadOnly = False
        Me.txtMhart.Size = New System.Drawing.Size(68, 24)
        Me.txtMhart.TabIndex = 6
        'Label18
        Me.Label18.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(570, 215)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(64, 14)
        Me.Label18.TabIndex = 132
        Me.Label18.Text = "نوع تخصص:"
        'Label17
        Me.Label17.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(570, 163)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(61, 14)
        Me.Label17.TabIndex = 130
        Me.Label17.Text = "نوع مهارت:"
        'Label16
        Me.Label16.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(570, 190)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(102, 14)
        Me.Label16.TabIndex = 128
        Me.Label16.Text = "نوع مدرک تحصیلی:"
        'txtBank
        Me.txtBank.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtBank.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBank.FlatComboStyle = Component_Library.MaskTextBox.styles.Sunken
        Me.txtBank.Location = New System.Drawing.Point(338, 380)
        Me.txtBank.MaskType = Component_Library.MaskTextBox.Type.Digit
        Me.txtBank.MaxFixLength = 0
        Me.txtBank.MaxFloatLength = 0
        Me.txtBank.MaxLength = 15
        Me.txtBank.MaxValue = Nothing
        Me.txtBank.MinValue = Nothing
        Me.txtBank.MoveWithEnter = True
        Me.txtBank.Name = "txtBank"
        Me.txtBank.Size = New System.Drawing.Size(225, 22)
        Me.txtBank.TabIndex = 14
        'txtBimeh
        Me.txtBimeh.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtBimeh.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBimeh.FlatComboStyle = Component_Library.MaskTextBox.styles.Sunken
        Me.txtBimeh.Location = New System.Drawing.Point(338, 354)
        Me.txtBimeh.MaskType = Component_Library.MaskTextBox.Type.Digit
        Me.txtBimeh.MaxFixLength = 0
        Me.txtBimeh.MaxFloatLength = 0
        Me.txtBimeh.MaxLength = 15
        Me.txtBimeh.MaxValue = Nothing
        Me.txtBimeh.MinValue = Nothing
        Me.txtBimeh.MoveWithEnter = True
        Me.txtBimeh.Name = "txtBimeh"
        Me.txtBimeh.Size = New System.Drawing.Size(225, 22)
        Me.txtBimeh.TabIndex = 13
        'txtNo
        Me.txtNo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtNo.FlatComboStyle = Component_Library.MaskTextBox.styles.Sunken
        Me.txtNo.Location = New System.Drawing.Point(338, 328)
        Me.txtNo.MaskType = Component_Library.MaskTextBox.Type.Digit
        Me.txtNo.MaxFixLength = 0
        Me.txtNo.MaxFloatLength = 0
        Me.txtNo.MaxLength = 15
        Me.txtNo.MaxValue = Nothing
        Me.txtNo.MinValue = Nothing
        Me.txtNo.MoveWithEnter = True
        Me.txtNo.Name = "txtNo"
        Me.txtNo.Size = New System.Drawing.Size(225, 22)
        Me.txtNo.TabIndex = 12
        'txtPdar
        Me.txtPdar.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPdar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPdar.FlatComboStyle = Component_Library.MaskTextBox.styles.Sunken
        Me.txtPdar.Location = New System.Drawing.Point(338, 70)
        Me.txtPdar.MaskType = Component_Library.MaskTextBox.Type.None
        Me.txtPdar.MaxFixLength = 0
        Me.txtPdar.MaxFloatLength = 0
        Me.txtPdar.MaxLength = 15
        Me.txtPdar.MaxValue = Nothing
        Me.txtPdar.MinValue = Nothing
        Me.txtPdar.MoveWithEnter = False
        Me.txtPdar.Name = "txtPdar"
        Me.txtPdar.Size = New System.Drawing.Size(225, 22)
        Me.txtPdar.TabIndex = 2
        'Label2
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(570, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(25, 14)
        Me.Label2.TabIndex = 95
        Me.Label2.Text = "نام:"
        'Label3
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(570, 21)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(76, 14)
        Me.Label3.TabIndex = 97
        Me.Label3.Text = "نام خانوادگی:"
        'lblDP
        Me.lblDP.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDP.AutoSize = True
        Me.lblDP.Location = New System.Drawing.Point(570, 133)
        Me.lblDP.Name = "lblDP"
        Me.lblDP.Size = New System.Drawing.Size(74, 14)
        Me.lblDP.TabIndex = 101
        Me.lblDP.Text = "نوع استخدام:"
        Me.lblDP.TextAlign = System.Drawing.ContentAlignment.TopRight
        'txtKindE
        Me.txtKindE.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtKindE.FlatComboStyle = Component_Library.PopupComboBox.styles.Sunken
        Me.txtKindE.Location = New System.Drawing.Point(495, 130)
        Me.txtKindE.MaskType = Component_Library.MaskTextBox.Type.Digit
        Me.txtKindE.MaxLength = 2
        Me.txtKindE.MoveWithEnter = False
        Me.txtKindE.Name = "txtKindE"
        Me.txtKindE.ReadOnly = False
        Me.txtKindE.Size = New System.Drawing.Size(68, 24)
        Me.txtKindE.TabIndex = 5
        'Label4
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(145, 21)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(55, 14)
        Me.Label4.TabIndex = 104
        Me.Label4.Text = "تاریخ تولد:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        'txtDateT
        Me.txtDateT.FlatComboStyle = Component_Library.PopupComboBox.styles.Sunken
        Me.txtDateT.Location = New System.Drawing.Point(21, 18)
        Me.txtDateT.MaskType = Component_Library.MaskTextBox.Type.LongDate
        Me.txtDateT.MaxLength = 32767
        Me.txtDateT.MoveWithEnter = True
        Me.txtDateT.Name = "txtDateT"
        Me.txtDateT.ReadOnly = False
        Me.txtDateT.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtDateT.Size = New System.Drawing.Size(100, 24)
        Me.txtDateT.TabIndex = 16
        'Label6
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(570, 74)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(43, 14)
        Me.Label6.TabIndex = 109
        Me.Label6.Text = "نام پدر:"
        'Label8
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(145, 81)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(51, 14)
        Me.Label8.TabIndex = 111
        Me.Label8.Text = "جنسیت:"
        'Label9
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(145, 111)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(74, 14)
        Me.Label9.TabIndex = 114
        Me.Label9.Text = "وضعیت تاهل:"
        'txtShnas
        Me.txtShnas.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtShnas.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtShnas.FlatComboStyle = Component_Library.MaskTextBox.styles.Sunken
        Me.txtShnas.Location = New System.Drawing.Point(495, 96)
        Me.txtShnas.MaskType = Component_Library.MaskTextBox.Type.Digit
        Me.txtShnas.MaxFixLength = 0
        Me.txtShnas.MaxFloatLength = 0
        Me.txtShnas.MaxLength = 10
        Me.txtShnas.MaxValue = Nothing
        Me.txtShnas.MinValue = Nothing
        Me.txtShnas.MoveWithEnter = True
        Me.txtShnas.Name = "txtShnas"
        Me.txtShnas.Size = New System.Drawing.Size(68, 22)
        Me.txtShnas.TabIndex = 3
        'Label10
        Me.Label10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(570, 100)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(108, 14)
        Me.Label10.TabIndex = 117
        Me.Label10.Text = "شناسنامه/کد ملی:"
        'Label12
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(145, 48)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(56, 14)
        Me.Label12.TabIndex = 120
        Me.Label12.Text = "محل تولد:"
        'txtKindEName
        Me.txtKindEName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtKindEName.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.txtKindEName.Location = New System.Drawing.Point(338, 130)
        Me.txtKindEName.Name = "txtKindEName"
        Me.txtKindEName.Size = New System.Drawing.Size(155, 22)
        Me.txtKindEName.TabIndex = 150
        Me.txtKindEName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'txtMhal
        Me.txtMhal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMhal.FlatComboStyle = Component_Library.MaskTextBox.styles.Sunken
        Me.txtMhal.Location = New System.Drawing.Point(21, 45)
        Me.txtMhal.MaskType = Component_Library.MaskTextBox.Type.None
        Me.txtMhal.MaxFixLength = 0
        Me.txtMhal.MaxFloatLength = 0
        Me.txtMhal.MaxLength = 30
        Me.txtMhal.MaxValue = Nothing
        Me.txtMhal.MinValue = Nothing
        Me.txtMhal.MoveWithEnter = False
        Me.txtMhal.Name = "txtMhal"
        Me.txtMhal.Size = New System.Drawing.Size(116, 22)
        Me.txtMhal.TabIndex = 17
        'txtName
        Me.txtName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtName.FlatComboStyle = Component_Library.MaskTextBox.styles.Sunken
        Me.txtName.Location = New System.Drawing.Point(338, 44)
        Me.txtName.MaskType = Component_Library.MaskTextBox.Type.None
        Me.txtName.MaxFixLength = 0
        Me.txtName.MaxFloatLength = 0
        Me.txtName.MaxLength = 40
        Me.txtName.MaxValue = Nothing
        Me.txtName.MinValue = Nothing
        Me.txtName.MoveWithEnter = False
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(225, 22)
        Me.txtName.TabIndex = 1
        'txtFamily
        Me.txtFamily.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtFamily.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFamily.FlatComboStyle = Component_Library.MaskTextBox.styles.Sunken
        Me.txtFamily.Location = New System.Drawing.Point(338, 18)
        Me.txtFamily.MaskType = Component_Library.MaskTextBox.Type.None
        Me.txtFamily.MaxFixLength = 0
        Me.txtFamily.MaxFloatLength = 0
        Me.txtFamily.MaxLength = 40
        Me.txtFamily.MaxValue = Nothing
        Me.txtFamily.MinValue = Nothing
        Me.txtFamily.MoveWithEnter = False
        Me.txtFamily.Name = "txtFamily"
        Me.txtFamily.Size = New System.Drawing.Size(225, 22)
        Me.txtFamily.TabIndex = 0
        'tpPersonl2
        Me.tpPersonl2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tpPersonl2.Controls.Add(Me.Label81)
        Me.tpPersonl2.Controls.Add(Me.txtKart)
        Me.tpPersonl2.Controls.Add(Me.txtTitleK)
        Me.tpPersonl2.Controls.Add(Me.Label78)
        Me.tpPersonl2.Controls.Add(Me.txtCodeT)
        Me.tpPersonl2.Controls.Add(Me.Label79)
        Me.tpPersonl2.Controls.Add(Me.txtTitleT)
        Me.tpPersonl2.Controls.Add(Me.txtTitleM)
        Me.tpPersonl2.Controls.Add(Me.txtCodeM)
        Me.tpPersonl2.Controls.Add(Me.txtCodeK)
        Me.tpPersonl2.Controls.Add(Me.Label80)
        Me.tpPersonl2.Controls.Add(Me.chkKhdmat)
        Me.tpPersonl2.Controls.Add(Me.Label13)
        Me.tpPersonl2.Controls.Add(Me.txtDein)
        Me.tpPersonl2.Controls.Add(Me.Label76)
        Me.tpPersonl2.Controls.Add(Me.txtSharh)
        Me.tpPersonl2.Controls.Add(Me.Label7)
        Me.tpPersonl2.Controls.Add(Me.txtDateE)
        Me.tpPersonl2.Controls.Add(Me.Label5)
        Me.tpPersonl2.Controls.Add(Me.txtDateEGh)
        Me.tpPersonl2.Controls.Add(Me.txtMobile)
        Me.tpPersonl2.Controls.Add(Me.Label14)
        Me.tpPersonl2.Controls.Add(Me.Label1)
        Me.tpPersonl2.Controls.Add(Me.Label15)
        Me.tpPersonl2.Controls.Add(Me.txtTel)
        Me.tpPersonl2.Controls.Add(Me.txtAddress)
        Me.tpPersonl2.Controls.Add(Me.Label19)
        Me.tpPersonl2.Controls.Add(Me.txtDateH)
        Me.tpPersonl2.Controls.Add(Me.Label20)
        Me.tpPersonl2.Controls.Add(Me.txtSRoz)
        Me.tpPersonl2.Controls.Add(Me.Label21)
        Me.tpPersonl2.Controls.Add(Me.txtSMah)
        Me.tpPersonl2.Controls.Add(Me.Label22)
        Me.tpPersonl2.Controls.Add(Me.txtSSal)
        Me.tpPersonl2.Controls.Add(Me.Label23)
        Me.tpPersonl2.Location = New System.Drawing.Point(4, 26)
        Me.tpPersonl2.Name = "tpPersonl2"
        Me.tpPersonl2.Padding = New System.Windows.Forms.Padding(3)
        Me.tpPersonl2.Size = New System.Drawing.Size(718, 456)
        Me.tpPersonl2.TabIndex = 9
        Me.tpPersonl2.Text = "مشخصات تکمیلی"
        Me.tpPersonl2.UseVisualStyleBackColor = True
        'Label81
        Me.Label81.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label81.AutoSize = True
        Me.Label81.Location = New System.Drawing.Point(625, 83)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(72, 14)
        Me.Label81.TabIndex = 193
        Me.Label81.Text = "شماره کارت:"
        'txtKart
        Me.txtKart.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtKart.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtKart.FlatComboStyle = Component_Library.MaskTextBox.styles.Sunken
        Me.txtKart.Location = New System.Drawing.Point(503, 79)
        Me.txtKart.MaskType = Component_Library.MaskTextBox.Type.None
        Me.txtKart.MaxFixLength = 0
        Me.txtKart.MaxFloatLength = 0
        Me.txtKart.MaxLength = 20
        Me.txtKart.MaxValue = Nothing
        Me.txtKart.MinValue = Nothing
        Me.txtKart.MoveWithEnter = False
        Me.txtKart.Name = "txtKart"
        Me.txtKart.Size = New System.Drawing.Size(116, 22)
        Me.txtKart.TabIndex = 192
        'txtTitleK
        Me.txtTitleK.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTitleK.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.txtTitleK.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.txtTitleK.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtTitleK.Location = New System.Drawing.Point(357, 129)
        Me.txtTitleK.Name = "txtTitleK"
        Me.txtTitleK.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtTitleK.Size = New System.Drawing.Size(193, 21)
        Me.txtTitleK.TabIndex = 190
        Me.txtTitleK.Visible = False
        'Label78
        Me.Label78.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label78.AutoSize = True
        Me.Label78.ForeColor = System.Drawing.Color.Black
        Me.Label78.Location = New System.Drawing.Point(625, 163)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(53, 14)
        Me.Label78.TabIndex = 187
        Me.Label78.Text = "كد معين:"
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label78.Visible = False
        'txtCodeT
        Me.txtCodeT.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCodeT.AutoSize = True
        Me.txtCodeT.FlatComboStyle = Component_Library.PopupComboBox.styles.Sunken
        Me.txtCodeT.ForeColor = System.Drawing.Color.DarkSeaGreen
        Me.txtCodeT.Location = New System.Drawing.Point(555, 189)
        Me.txtCodeT.MaskType = Component_Library.MaskTextBox.Type.Digit
        Me.txtCodeT.MaxLength = 4
        Me.txtCodeT.MoveWithEnter = False
        Me.txtCodeT.Name = "txtCodeT"
        Me.txtCodeT.ReadOnly = False
        Me.txtCodeT.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtCodeT.Size = New System.Drawing.Size(64, 24)
        Me.txtCodeT.TabIndex = 185
        Me.txtCodeT.Visible = False
        'Label79
        Me.Label79.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label79.AutoSize = True
        Me.Label79.ForeColor = System.Drawing.Color.Black
        Me.Label79.Location = New System.Drawing.Point(625, 194)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(66, 14)
        Me.Label79.TabIndex = 186
        Me.Label79.Text = "كد تفضيلي:"
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label79.Visible = False
        'txtTitleT
        Me.txtTitleT.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTitleT.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.txtTitleT.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.txtTitleT.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtTitleT.Location = New System.Drawing.Point(357, 190)
        Me.txtTitleT.Name = "txtTitleT"
        Me.txtTitleT.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtTitleT.Size = New System.Drawing.Size(193, 21)
        Me.txtTitleT.TabIndex = 191
        Me.txtTitleT.Visible = False
        'txtTitleM
        Me.txtTitleM.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTitleM.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.txtTitleM.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.txtTitleM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtTitleM.Location = New System.Drawing.Point(357, 159)
        Me.txtTitleM.Name = "txtTitleM"
        Me.txtTitleM.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtTitleM.Size = New System.Drawing.Size(193, 21)
        Me.txtTitleM.TabIndex = 188
        Me.txtTitleM.Visible = False
        'txtCodeM
        Me.txtCodeM.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCodeM.AutoSize = True
        Me.txtCodeM.FlatComboStyle = Component_Library.PopupComboBox.styles.Sunken
        Me.txtCodeM.ForeColor = System.Drawing.Color.DarkSeaGreen
        Me.txtCodeM.Location = New System.Drawing.Point(555, 158)
        Me.txtCodeM.MaskType = Component_Library.MaskTextBox.Type.Digit
        Me.txtCodeM.MaxLength = 2
        Me.txtCodeM.MoveWithEnter = False
        Me.txtCodeM.Name = "txtCodeM"
        Me.txtCodeM.ReadOnly = False
        Me.txtCodeM.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtCodeM.Size = New System.Drawing.Size(64, 24)
        Me.txtCodeM.TabIndex = 184
        Me.txtCodeM.Visible = False
        'txtCodeK
        Me.txtCodeK.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCodeK.AutoSize = True
        Me.txtCodeK.FlatComboStyle = Component_Library.PopupComboBox.styles.Sunken
        Me.txtCodeK.ForeColor = System.Drawing.Color.DarkSeaGreen
        Me.txtCodeK.Location = New System.Drawing.Point(555, 128)
        Me.txtCodeK.MaskType = Component_Library.MaskTextBox.Type.Digit
        Me.txtCodeK.MaxLength = 2
        Me.txtCodeK.MoveWithEnter = False
        Me.txtCodeK.Name = "txtCodeK"
        Me.txtCodeK.ReadOnly = False
        Me.txtCodeK.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtCodeK.Size = New System.Drawing.Size(64, 24)
        Me.txtCodeK.TabIndex = 183
        Me.txtCodeK.Visible = False
        'Label80
        Me.Label80.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label80.AutoSize = True
        Me.Label80.ForeColor = System.Drawing.Color.Black
        Me.Label80.Location = New System.Drawing.Point(625, 133)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(43, 14)
        Me.Label80.TabIndex = 189
        Me.Label80.Text = "كد كل:"
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label80.Visible = False
        'chkKhdmat
        Me.chkKhdmat.AutoSize = True
        Me.chkKhdmat.Checked = True
        Me.chkKhdmat.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkKhdmat.Location = New System.Drawing.Point(34, 79)
        Me.chkKhdmat.Name = "chkKhdmat"
        Me.chkKhdmat.Size = New System.Drawing.Size(100, 18)
        Me.chkKhdmat.TabIndex = 182
        Me.chkKhdmat.Text = "خدمت سربازی"
        Me.chkKhdmat.UseVisualStyleBackColor = True
        'Label13
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(143, 35)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(43, 14)
        Me.Label13.TabIndex = 181
        Me.Label13.Text = "مذهب:"
        'txtDein
        Me.txtDein.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDein.FlatComboStyle = Component_Library.MaskTextBox.styles.Sunken
        Me.txtDein.Location = New System.Drawing.Point(21, 31)
        Me.txtDein.MaskType = Component_Library.MaskTextBox.Type.None
        Me.txtDein.MaxFixLength = 0
        Me.txtDein.MaxFloatLength = 0
        Me.txtDein.MaxLength = 20
        Me.txtDein.MaxValue = Nothing
        Me.txtDein.MinValue = Nothing
        Me.txtDein.MoveWithEnter = False
        Me.txtDein.Name = "txtDein"
        Me.txtDein.Size = New System.Drawing.Size(116, 22)
        Me.txtDein.TabIndex = 180
        'Label76
        Me.Label76.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label76.AutoSize = True
        Me.Label76.Location = New System.Drawing.Point(625, 257)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(54, 14)
        Me.Label76.TabIndex = 179
        Me.Label76.Text = "توضیحات:"
        'txtSharh
        Me.txtSharh.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSharh.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSharh.FlatComboStyle = Component_Library.MaskTextBox.styles.Sunken
        Me.txtSharh.Location = New System.Drawing.Point(357, 253)
        Me.txtSharh.MaskType = Component_Library.MaskTextBox.Type.None
        Me.txtSharh.MaxFixLength = 0
        Me.txtSharh.MaxFloatLength = 0
        Me.txtSharh.MaxLength = 0
        Me.txtSharh.MaxValue = Nothing
        Me.txtSharh.MinValue = Nothing
        Me.txtSharh.MoveWithEnter = True
        Me.txtSharh.Multiline = True
        Me.txtSharh.Name = "txtSharh"
        Me.txtSharh.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtSharh.Size = New System.Drawing.Size(262, 97)
        Me.txtSharh.TabIndex = 178
        'Label7
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(143, 135)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(81, 14)
        Me.Label7.TabIndex = 172
        Me.Label7.Text = "تاريخ استخدام:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopRight
        'txtDateE
        Me.txtDateE.FlatComboStyle = Component_Library.PopupComboBox.styles.Sunken
        Me.txtDateE.Location = New System.Drawing.Point(21, 133)
        Me.txtDateE.MaskType = Component_Library.MaskTextBox.Type.LongDate
        Me.txtDateE.MaxLength = 32767
        Me.txtDateE.MoveWithEnter = True
        Me.txtDateE.Name = "txtDateE"
        Me.txtDateE.ReadOnly = False
        Me.txtDateE.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtDateE.Size = New System.Drawing.Size(100, 24)
        Me.txtDateE.TabIndex = 160
        'Label5
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(143, 165)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(95, 14)
        Me.Label5.TabIndex = 173
        Me.Label5.Text = "تاريخ پایان قرارداد:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        'txtDateEGh
        Me.txtDateEGh.FlatComboStyle = Component_Library.PopupComboBox.styles.Sunken
        Me.txtDateEGh.Location = New System.Drawing.Point(21, 163)
        Me.txtDateEGh.MaskType = Component_Library.MaskTextBox.Type.LongDate
        Me.txtDateEGh.MaxLength = 32767
        Me.txtDateEGh.MoveWithEnter = True
        Me.txtDateEGh.Name = "txtDateEGh"
        Me.txtDateEGh.ReadOnly = False
        Me.txtDateEGh.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtDateEGh.Size = New System.Drawing.Size(100, 24)
        Me.txtDateEGh.TabIndex = 161
        'txtMobile
        Me.txtMobile.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMobile.FlatComboStyle = Component_Library.MaskTextBox.styles.Sunken
        Me.txtMobile.Location = New System.Drawing.Point(21, 278)
        Me.txtMobile.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtMobile.MaxFixLength = 0
        Me.txtMobile.MaxFloatLength = 0
        Me.txtMobile.MaxLength = 11
        Me.txtMobile.MaxValue = Nothing
        Me.txtMobile.MinValue = Nothing
        Me.txtMobile.MoveWithEnter = True
        Me.txtMobile.Name = "txtMobile"
        Me.txtMobile.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtMobile.Size = New System.Drawing.Size(216, 22)
        Me.txtMobile.TabIndex = 168
        'Label14
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(242, 306)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(39, 14)
        Me.Label14.TabIndex = 174
        Me.Label14.Text = "آدرس:"
        'Label1
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(242, 281)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(66, 14)
        Me.Label1.TabIndex = 177
        Me.Label1.Text = "تلفن همراه:"
        'Label15
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(243, 257)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(33, 14)
        Me.Label15.TabIndex = 175
        Me.Label15.Text = "تلفن:"
        'txtTel
        Me.txtTel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTel.FlatComboStyle = Component_Library.MaskTextBox.styles.Sunken
        Me.txtTel.Location = New System.Drawing.Point(21, 253)
        Me.txtTel.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtTel.MaxFixLength = 0
        Me.txtTel.MaxFloatLength = 0
        Me.txtTel.MaxLength = 30
        Me.txtTel.MaxValue = Nothing
        Me.txtTel.MinValue = Nothing
        Me.txtTel.MoveWithEnter = True
        Me.txtTel.Name = "txtTel"
        Me.txtTel.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtTel.Size = New System.Drawing.Size(216, 22)
        Me.txtTel.TabIndex = 166
        'txtAddress
        Me.txtAddress.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAddress.FlatComboStyle = Component_Library.MaskTextBox.styles.Sunken
        Me.txtAddress.Location = New System.Drawing.Point(21, 303)
        Me.txtAddress.MaskType = Component_Library.MaskTextBox.Type.None
        Me.txtAddress.MaxFixLength = 0
        Me.txtAddress.MaxFloatLength = 0
        Me.txtAddress.MaxLength = 100
        Me.txtAddress.MaxValue = Nothing
        Me.txtAddress.MinValue = Nothing
        Me.txtAddress.MoveWithEnter = False
        Me.txtAddress.Multiline = True
        Me.txtAddress.Name = "txtAddress"
        Me.txtAddress.Size = New System.Drawing.Size(216, 47)
        Me.txtAddress.TabIndex = 171
        'Label19
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(143, 108)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(108, 14)
        Me.Label19.TabIndex = 176
        Me.Label19.Text = "تاريخ خاتمه سربازی:"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.TopRight
        'txtDateH
        Me.txtDateH.FlatComboStyle = Component_Library.PopupComboBox.styles.Sunken
        Me.txtDateH.Location = New System.Drawing.Point(21, 103)
        Me.txtDateH.MaskType = Component_Library.MaskTextBox.Type.LongDate
        Me.txtDateH.MaxLength = 32767
        Me.txtDateH.MoveWithEnter = True
        Me.txtDateH.Name = "txtDateH"
        Me.txtDateH.ReadOnly = False
        Me.txtDateH.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtDateH.Size = New System.Drawing.Size(100, 24)
        Me.txtDateH.TabIndex = 159
        'Label20
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(190, 192)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(108, 14)
        Me.Label20.TabIndex = 162
        Me.Label20.Text = "سابقه خدمت قبلی:"
        'txtSRoz
        Me.txtSRoz.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSRoz.FlatComboStyle = Component_Library.MaskTextBox.styles.Sunken
        Me.txtSRoz.Location = New System.Drawing.Point(177, 217)
        Me.txtSRoz.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtSRoz.MaxFixLength = 0
        Me.txtSRoz.MaxFloatLength = 0
        Me.txtSRoz.MaxLength = 2
        Me.txtSRoz.MaxValue = Nothing
        Me.txtSRoz.MinValue = Nothing
        Me.txtSRoz.MoveWithEnter = True
        Me.txtSRoz.Name = "txtSRoz"
        Me.txtSRoz.Size = New System.Drawing.Size(40, 22)
        Me.txtSRoz.TabIndex = 163
        'Label21
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(220, 221)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(31, 14)
        Me.Label21.TabIndex = 167
        Me.Label21.Text = "سال"
        'txtSMah
        Me.txtSMah.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSMah.FlatComboStyle = Component_Library.MaskTextBox.styles.Sunken
        Me.txtSMah.Location = New System.Drawing.Point(99, 217)
        Me.txtSMah.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtSMah.MaxFixLength = 0
        Me.txtSMah.MaxFloatLength = 0
        Me.txtSMah.MaxLength = 2
        Me.txtSMah.MaxValue = Nothing
        Me.txtSMah.MinValue = Nothing
        Me.txtSMah.MoveWithEnter = True
        Me.txtSMah.Name = "txtSMah"
        Me.txtSMah.Size = New System.Drawing.Size(40, 22)
        Me.txtSMah.TabIndex = 164
        'Label22
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(142, 221)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(23, 14)
        Me.Label22.TabIndex = 169
        Me.Label22.Text = "ماه"
        'txtSSal
        Me.txtSSal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSSal.FlatComboStyle = Component_Library.MaskTextBox.styles.Sunken
        Me.txtSSal.Location = New System.Drawing.Point(21, 217)
        Me.txtSSal.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtSSal.MaxFixLength = 0
        Me.txtSSal.MaxFloatLength = 0
        Me.txtSSal.MaxLength = 2
        Me.txtSSal.MaxValue = Nothing
        Me.txtSSal.MinValue = Nothing
        Me.txtSSal.MoveWithEnter = True
        Me.txtSSal.Name = "txtSSal"
        Me.txtSSal.Size = New System.Drawing.Size(40, 22)
        Me.txtSSal.TabIndex = 165
        'Label23
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(65, 221)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(20, 14)
        Me.Label23.TabIndex = 170
        Me.Label23.Text = "روز"
        'tpTakfol
        Me.tpTakfol.BackColor = System.Drawing.SystemColors.Control
        Me.tpTakfol.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tpTakfol.Controls.Add(Me.btnOKTakfol)
        Me.tpTakfol.Controls.Add(Me.Panel2)
        Me.tpTakfol.Controls.Add(Me.Panel1)
        Me.tpTakfol.Controls.Add(Me.txtT_MdrakName)
        Me.tpTakfol.Controls.Add(Me.txtT_Mdrak)
        Me.tpTakfol.Controls.Add(Me.grdTakfol)
        Me.tpTakfol.Controls.Add(Me.Label31)
        Me.tpTakfol.Controls.Add(Me.txtT_Kar)
        Me.tpTakfol.Controls.Add(Me.Label30)
        Me.tpTakfol.Controls.Add(Me.Label29)
        Me.tpTakfol.Controls.Add(Me.Label27)
        Me.tpTakfol.Controls.Add(Me.txtT_DateT)
        Me.tpTakfol.Controls.Add(Me.Label28)
        Me.tpTakfol.Controls.Add(Me.txtT_NameT)
        Me.tpTakfol.Controls.Add(Me.Label26)
        Me.tpTakfol.Location = New System.Drawing.Point(4, 26)
        Me.tpTakfol.Name = "tpTakfol"
        Me.tpTakfol.Padding = New System.Windows.Forms.Padding(3)
        Me.tpTakfol.Size = New System.Drawing.Size(718, 456)
        Me.tpTakfol.TabIndex = 5
        Me.tpTakfol.Text = "افراد تحت تکفل"
        Me.tpTakfol.UseVisualStyleBackColor = True
        'btnOKTakfol
        Me.btnOKTakfol.AutoSize = True
        Me.btnOKTakfol.BackColor = System.Drawing.Color.Salmon
        Me.btnOKTakfol.ForeColor = System.Drawing.Color.Maroon
        Me.btnOKTakfol.Location = New System.Drawing.Point(7, 169)
        Me.btnOKTakfol.MaskType = Component_Library.MaskButton.Type.Add
        Me.btnOKTakfol.Name = "btnOKTakfol"
        Me.btnOKTakfol.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnOKTakfol.SchemeColor = Component_Library.MaskButton.Scheme.Beige
        Me.btnOKTakfol.Size = New System.Drawing.Size(106, 24)
        Me.btnOKTakfol.TabIndex = 159
        Me.btnOKTakfol.Text = "ثبت"
        Me.btnOKTakfol.UseVisualStyleBackColor = False
        'Panel2
        Me.Panel2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel2.Controls.Add(Me.rdbT_Gens1)
        Me.Panel2.Controls.Add(Me.rdbT_Gens0)
        Me.Panel2.Location = New System.Drawing.Point(412, 123)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(217, 28)
        Me.Panel2.TabIndex = 158
        'rdbT_Gens1
        Me.rdbT_Gens1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rdbT_Gens1.AutoSize = True
        Me.rdbT_Gens1.Location = New System.Drawing.Point(102, 6)
        Me.rdbT_Gens1.Name = "rdbT_Gens1"
        Me.rdbT_Gens1.Size = New System.Drawing.Size(37, 18)
        Me.rdbT_Gens1.TabIndex = 6
        Me.rdbT_Gens1.Text = "زن"
        Me.rdbT_Gens1.UseVisualStyleBackColor = True
        'rdbT_Gens0
        Me.rdbT_Gens0.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rdbT_Gens0.AutoSize = True
        Me.rdbT_Gens0.Checked = True
        Me.rdbT_Gens0.Location = New System.Drawing.Point(166, 6)
        Me.rdbT_Gens0.Name = "rdbT_Gens0"
        Me.rdbT_Gens0.Size = New System.Drawing.Size(42, 18)
        Me.rdbT_Gens0.TabIndex = 5
        Me.rdbT_Gens0.TabStop = True
        Me.rdbT_Gens0.Text = "مرد"
        Me.rdbT_Gens0.UseVisualStyleBackColor = True
        'Panel1
        Me.Panel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.Controls.Add(Me.rdbT_Nsbat2)
        Me.Panel1.Controls.Add(Me.rdbT_Nsbat0)
        Me.Panel1.Controls.Add(Me.rdbT_Nsbat1)
        Me.Panel1.Controls.Add(Me.rdbT_Nsbat3)
        Me.Panel1.Location = New System.Drawing.Point(377, 94)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(252, 30)
        Me.Panel1.TabIndex = 157
        'rdbT_Nsbat2
        Me.rdbT_Nsbat2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rdbT_Nsbat2.AutoSize = True
        Me.rdbT_Nsbat2.Location = New System.Drawing.Point(74, 5)
        Me.rdbT_Nsbat2.Name = "rdbT_Nsbat2"
        Me.rdbT_Nsbat2.Size = New System.Drawing.Size(39, 18)
        Me.rdbT_Nsbat2.TabIndex = 3
        Me.rdbT_Nsbat2.Text = "پدر"
        Me.rdbT_Nsbat2.UseVisualStyleBackColor = True
        'rdbT_Nsbat0
        Me.rdbT_Nsbat0.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rdbT_Nsbat0.AutoSize = True
        Me.rdbT_Nsbat0.Checked = True
        Me.rdbT_Nsbat0.Location = New System.Drawing.Point(184, 5)
        Me.rdbT_Nsbat0.Name = "rdbT_Nsbat0"
        Me.rdbT_Nsbat0.Size = New System.Drawing.Size(58, 18)
        Me.rdbT_Nsbat0.TabIndex = 1
        Me.rdbT_Nsbat0.TabStop = True
        Me.rdbT_Nsbat0.Text = "همسر"
        Me.rdbT_Nsbat0.UseVisualStyleBackColor = True
        'rdbT_Nsbat1
        Me.rdbT_Nsbat1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rdbT_Nsbat1.AutoSize = True
        Me.rdbT_Nsbat1.Location = New System.Drawing.Point(125, 5)
        Me.rdbT_Nsbat1.Name = "rdbT_Nsbat1"
        Me.rdbT_Nsbat1.Size = New System.Drawing.Size(49, 18)
        Me.rdbT_Nsbat1.TabIndex = 2
        Me.rdbT_Nsbat1.Text = "فرزند"
        Me.rdbT_Nsbat1.UseVisualStyleBackColor = True
        'rdbT_Nsbat3
        Me.rdbT_Nsbat3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rdbT_Nsbat3.AutoSize = True
        Me.rdbT_Nsbat3.Location = New System.Drawing.Point(14, 5)
        Me.rdbT_Nsbat3.Name = "rdbT_Nsbat3"
        Me.rdbT_Nsbat3.Size = New System.Drawing.Size(45, 18)
        Me.rdbT_Nsbat3.TabIndex = 4
        Me.rdbT_Nsbat3.Text = "مادر"
        Me.rdbT_Nsbat3.UseVisualStyleBackColor = True
        'txtT_MdrakName
        Me.txtT_MdrakName.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.txtT_MdrakName.Location = New System.Drawing.Point(30, 113)
        Me.txtT_MdrakName.Name = "txtT_MdrakName"
        Me.txtT_MdrakName.Size = New System.Drawing.Size(169, 22)
        Me.txtT_MdrakName.TabIndex = 156
        Me.txtT_MdrakName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'txtT_Mdrak
        Me.txtT_Mdrak.FlatComboStyle = Component_Library.PopupComboBox.styles.Sunken
        Me.txtT_Mdrak.Location = New System.Drawing.Point(201, 113)
        Me.txtT_Mdrak.MaskType = Component_Library.MaskTextBox.Type.Digit
        Me.txtT_Mdrak.MaxLength = 2
        Me.txtT_Mdrak.MoveWithEnter = False
        Me.txtT_Mdrak.Name = "txtT_Mdrak"
        Me.txtT_Mdrak.ReadOnly = False
        Me.txtT_Mdrak.Size = New System.Drawing.Size(68, 24)
        Me.txtT_Mdrak.TabIndex = 155
        'grdTakfol
        Me.grdTakfol.AlternatingBackColor = System.Drawing.Color.OldLace
        Me.grdTakfol.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdTakfol.BackColor = System.Drawing.Color.OldLace
        Me.grdTakfol.BackgroundColor = System.Drawing.Color.LightGray
        Me.grdTakfol.CaptionBackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(26, Byte), Integer))
        Me.grdTakfol.CaptionForeColor = System.Drawing.Color.White
        Me.grdTakfol.CaptionText = "افراد تحت تکفل"
        Me.grdTakfol.ColumnResize = -1
        Me.grdTakfol.DataMember = ""
        Me.grdTakfol.FlatMode = True
        Me.grdTakfol.ForeColor = System.Drawing.Color.FromArgb(CType(CType(156, Byte), Integer), CType(CType(86, Byte), Integer), CType(CType(84, Byte), Integer))
        Me.grdTakfol.GridLineColor = System.Drawing.Color.Tan
        Me.grdTakfol.HeaderBackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.grdTakfol.HeaderForeColor = System.Drawing.Color.White
        Me.grdTakfol.LinkColor = System.Drawing.Color.Navy
        Me.grdTakfol.Location = New System.Drawing.Point(5, 199)
        Me.grdTakfol.MoveWithEnter = False
        Me.grdTakfol.Name = "grdTakfol"
        Me.grdTakfol.ReadOnly = True
        Me.grdTakfol.RowHeaderWidth = 16
        Me.grdTakfol.SchemeColor = Component_Library.DataGridControl.Scheme.Yellow
        Me.grdTakfol.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(173, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.grdTakfol.SelectionForeColor = System.Drawing.Color.BlanchedAlmond
        Me.grdTakfol.SetColumnSize = 0
        Me.grdTakfol.Size = New System.Drawing.Size(707, 247)
        Me.grdTakfol.TabIndex = 10
    End Sub

End Class
