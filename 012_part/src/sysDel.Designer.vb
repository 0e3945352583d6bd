<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class sysDel
    Inherits System.Windows.Forms.Form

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
        Me.GBCoding = New System.Windows.Forms.GroupBox
        Me.chkGoroh = New System.Windows.Forms.CheckBox
        Me.chCoding = New System.Windows.Forms.CheckBox
        Me.GBAnbar = New System.Windows.Forms.GroupBox
        Me.chTashabh = New System.Windows.Forms.CheckBox
        Me.chVahed = New System.Windows.Forms.CheckBox
        Me.chKEzaf = New System.Windows.Forms.CheckBox
        Me.chAnbars = New System.Windows.Forms.CheckBox
        Me.chAnaliz = New System.Windows.Forms.CheckBox
        Me.chmantaghe = New System.Windows.Forms.CheckBox
        Me.chPrsn = New System.Windows.Forms.CheckBox
        Me.chGPrsn = New System.Windows.Forms.CheckBox
        Me.chMojodi = New System.Windows.Forms.CheckBox
        Me.chKala = New System.Windows.Forms.CheckBox
        Me.chGKala = New System.Windows.Forms.CheckBox
        Me.GBSanads = New System.Windows.Forms.GroupBox
        Me.chAnb2 = New System.Windows.Forms.CheckBox
        Me.chMidanbar = New System.Windows.Forms.CheckBox
        Me.chCheck = New System.Windows.Forms.CheckBox
        Me.chDP = New System.Windows.Forms.CheckBox
        Me.chAnbar = New System.Windows.Forms.CheckBox
        Me.chSanad = New System.Windows.Forms.CheckBox
        Me.btnCancel = New Component_Library.MaskButton
        Me.btnOK = New Component_Library.MaskButton
        Me.lblTitle = New Component_Library.CustomLabel
        Me.chAll = New System.Windows.Forms.CheckBox
        Me.GBGhest = New System.Windows.Forms.GroupBox
        Me.chGhest = New System.Windows.Forms.CheckBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.GBCoding.SuspendLayout()
        Me.GBAnbar.SuspendLayout()
        Me.GBSanads.SuspendLayout()
        Me.GBGhest.SuspendLayout()
        Me.SuspendLayout()
        '
        'GBCoding
        '
        Me.GBCoding.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GBCoding.Controls.Add(Me.chkGoroh)
        Me.GBCoding.Controls.Add(Me.chCoding)
        Me.GBCoding.ForeColor = System.Drawing.Color.OrangeRed
        Me.GBCoding.Location = New System.Drawing.Point(231, 234)
        Me.GBCoding.Name = "GBCoding"
        Me.GBCoding.Size = New System.Drawing.Size(164, 79)
        Me.GBCoding.TabIndex = 1
        Me.GBCoding.TabStop = False
        Me.GBCoding.Text = "کدینگ حسابداری"
        '
        'chkGoroh
        '
        Me.chkGoroh.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkGoroh.AutoSize = True
        Me.chkGoroh.ForeColor = System.Drawing.Color.Black
        Me.chkGoroh.Location = New System.Drawing.Point(70, 26)
        Me.chkGoroh.Name = "chkGoroh"
        Me.chkGoroh.Size = New System.Drawing.Size(80, 17)
        Me.chkGoroh.TabIndex = 0
        Me.chkGoroh.Text = "گروه حساب"
        Me.chkGoroh.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'chCoding
        '
        Me.chCoding.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chCoding.AutoSize = True
        Me.chCoding.ForeColor = System.Drawing.Color.Black
        Me.chCoding.Location = New System.Drawing.Point(35, 46)
        Me.chCoding.Name = "chCoding"
        Me.chCoding.Size = New System.Drawing.Size(115, 17)
        Me.chCoding.TabIndex = 1
        Me.chCoding.Text = "سرفصل حسابداری"
        Me.chCoding.UseVisualStyleBackColor = True
        '
        'GBAnbar
        '
        Me.GBAnbar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GBAnbar.Controls.Add(Me.chTashabh)
        Me.GBAnbar.Controls.Add(Me.chVahed)
        Me.GBAnbar.Controls.Add(Me.chKEzaf)
        Me.GBAnbar.Controls.Add(Me.chAnbars)
        Me.GBAnbar.Controls.Add(Me.chAnaliz)
        Me.GBAnbar.Controls.Add(Me.chmantaghe)
        Me.GBAnbar.Controls.Add(Me.chPrsn)
        Me.GBAnbar.Controls.Add(Me.chGPrsn)
        Me.GBAnbar.Controls.Add(Me.chMojodi)
        Me.GBAnbar.Controls.Add(Me.chKala)
        Me.GBAnbar.Controls.Add(Me.chGKala)
        Me.GBAnbar.ForeColor = System.Drawing.Color.OrangeRed
        Me.GBAnbar.Location = New System.Drawing.Point(14, 88)
        Me.GBAnbar.Name = "GBAnbar"
        Me.GBAnbar.Size = New System.Drawing.Size(200, 284)
        Me.GBAnbar.TabIndex = 3
        Me.GBAnbar.TabStop = False
        Me.GBAnbar.Text = "کدینگ انبار"
        '
        'chTashabh
        '
        Me.chTashabh.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chTashabh.AutoSize = True
        Me.chTashabh.ForeColor = System.Drawing.Color.Black
        Me.chTashabh.Location = New System.Drawing.Point(109, 114)
        Me.chTashabh.Name = "chTashabh"
        Me.chTashabh.Size = New System.Drawing.Size(71, 17)
        Me.chTashabh.TabIndex = 4
        Me.chTashabh.Text = "تشابه کالا"
        Me.chTashabh.UseVisualStyleBackColor = True
        '
        'chVahed
        '
        Me.chVahed.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chVahed.AutoSize = True
        Me.chVahed.ForeColor = System.Drawing.Color.Black
        Me.chVahed.Location = New System.Drawing.Point(76, 258)
        Me.chVahed.Name = "chVahed"
        Me.chVahed.Size = New System.Drawing.Size(104, 17)
        Me.chVahed.TabIndex = 9
        Me.chVahed.Text = "واحد سنجش کالا"
        Me.chVahed.UseVisualStyleBackColor = True
        '
        'chKEzaf
        '
        Me.chKEzaf.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chKEzaf.AutoSize = True
        Me.chKEzaf.ForeColor = System.Drawing.Color.Black
        Me.chKEzaf.Location = New System.Drawing.Point(73, 238)
        Me.chKEzaf.Name = "chKEzaf"
        Me.chKEzaf.Size = New System.Drawing.Size(107, 17)
        Me.chKEzaf.TabIndex = 8
        Me.chKEzaf.Text = "کسورات و اضافات"
        Me.chKEzaf.UseVisualStyleBackColor = True
        '
        'chAnbars
        '
        Me.chAnbars.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chAnbars.AutoSize = True
        Me.chAnbars.ForeColor = System.Drawing.Color.Black
        Me.chAnbars.Location = New System.Drawing.Point(88, 218)
        Me.chAnbars.Name = "chAnbars"
        Me.chAnbars.Size = New System.Drawing.Size(92, 17)
        Me.chAnbars.TabIndex = 7
        Me.chAnbars.Text = "مشخصات انبار"
        Me.chAnbars.UseVisualStyleBackColor = True
        '
        'chAnaliz
        '
        Me.chAnaliz.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chAnaliz.AutoSize = True
        Me.chAnaliz.ForeColor = System.Drawing.Color.Black
        Me.chAnaliz.Location = New System.Drawing.Point(115, 93)
        Me.chAnaliz.Name = "chAnaliz"
        Me.chAnaliz.Size = New System.Drawing.Size(65, 17)
        Me.chAnaliz.TabIndex = 3
        Me.chAnaliz.Text = "آنالیز کالا"
        Me.chAnaliz.UseVisualStyleBackColor = True
        '
        'chmantaghe
        '
        Me.chmantaghe.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chmantaghe.AutoSize = True
        Me.chmantaghe.ForeColor = System.Drawing.Color.Black
        Me.chmantaghe.Location = New System.Drawing.Point(124, 186)
        Me.chmantaghe.Name = "chmantaghe"
        Me.chmantaghe.Size = New System.Drawing.Size(56, 17)
        Me.chmantaghe.TabIndex = 6
        Me.chmantaghe.Text = "منطقه"
        Me.chmantaghe.UseVisualStyleBackColor = True
        '
        'chPrsn
        '
        Me.chPrsn.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chPrsn.AutoSize = True
        Me.chPrsn.ForeColor = System.Drawing.Color.Black
        Me.chPrsn.Location = New System.Drawing.Point(68, 166)
        Me.chPrsn.Name = "chPrsn"
        Me.chPrsn.Size = New System.Drawing.Size(112, 17)
        Me.chPrsn.TabIndex = 6
        Me.chPrsn.Text = "مشخصات اشخاص"
        Me.chPrsn.UseVisualStyleBackColor = True
        '
        'chGPrsn
        '
        Me.chGPrsn.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chGPrsn.AutoSize = True
        Me.chGPrsn.ForeColor = System.Drawing.Color.Black
        Me.chGPrsn.Location = New System.Drawing.Point(94, 146)
        Me.chGPrsn.Name = "chGPrsn"
        Me.chGPrsn.Size = New System.Drawing.Size(86, 17)
        Me.chGPrsn.TabIndex = 5
        Me.chGPrsn.Text = "گروه اشخاص"
        Me.chGPrsn.UseVisualStyleBackColor = True
        '
        'chMojodi
        '
        Me.chMojodi.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chMojodi.AutoSize = True
        Me.chMojodi.ForeColor = System.Drawing.Color.Black
        Me.chMojodi.Location = New System.Drawing.Point(74, 72)
        Me.chMojodi.Name = "chMojodi"
        Me.chMojodi.Size = New System.Drawing.Size(106, 17)
        Me.chMojodi.TabIndex = 2
        Me.chMojodi.Text = "موجودی اولیه کالا"
        Me.chMojodi.UseVisualStyleBackColor = True
        '
        'chKala
        '
        Me.chKala.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chKala.AutoSize = True
        Me.chKala.ForeColor = System.Drawing.Color.Black
        Me.chKala.Location = New System.Drawing.Point(90, 51)
        Me.chKala.Name = "chKala"
        Me.chKala.Size = New System.Drawing.Size(90, 17)
        Me.chKala.TabIndex = 1
        Me.chKala.Text = "مشخصات کالا"
        Me.chKala.UseVisualStyleBackColor = True
        '
        'chGKala
        '
        Me.chGKala.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chGKala.AutoSize = True
        Me.chGKala.ForeColor = System.Drawing.Color.Black
        Me.chGKala.Location = New System.Drawing.Point(116, 30)
        Me.chGKala.Name = "chGKala"
        Me.chGKala.Size = New System.Drawing.Size(64, 17)
        Me.chGKala.TabIndex = 0
        Me.chGKala.Text = "گروه کالا"
        Me.chGKala.UseVisualStyleBackColor = True
        '
        'GBSanads
        '
        Me.GBSanads.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GBSanads.Controls.Add(Me.chAnb2)
        Me.GBSanads.Controls.Add(Me.chMidanbar)
        Me.GBSanads.Controls.Add(Me.chCheck)
        Me.GBSanads.Controls.Add(Me.chDP)
        Me.GBSanads.Controls.Add(Me.chAnbar)
        Me.GBSanads.Controls.Add(Me.chSanad)
        Me.GBSanads.ForeColor = System.Drawing.Color.OrangeRed
        Me.GBSanads.Location = New System.Drawing.Point(231, 87)
        Me.GBSanads.Name = "GBSanads"
        Me.GBSanads.Size = New System.Drawing.Size(164, 144)
        Me.GBSanads.TabIndex = 0
        Me.GBSanads.TabStop = False
        Me.GBSanads.Text = "اسناد"
        '
        'chAnb2
        '
        Me.chAnb2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chAnb2.AutoSize = True
        Me.chAnb2.Enabled = False
        Me.chAnb2.ForeColor = System.Drawing.Color.Black
        Me.chAnb2.Location = New System.Drawing.Point(26, 123)
        Me.chAnb2.Name = "chAnb2"
        Me.chAnb2.Size = New System.Drawing.Size(124, 17)
        Me.chAnb2.TabIndex = 5
        Me.chAnb2.Text = "اطلاعات نگهداری انبار"
        Me.chAnb2.UseVisualStyleBackColor = True
        Me.chAnb2.Visible = False
        '
        'chMidanbar
        '
        Me.chMidanbar.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chMidanbar.AutoSize = True
        Me.chMidanbar.ForeColor = System.Drawing.Color.Black
        Me.chMidanbar.Location = New System.Drawing.Point(45, 102)
        Me.chMidanbar.Name = "chMidanbar"
        Me.chMidanbar.Size = New System.Drawing.Size(105, 17)
        Me.chMidanbar.TabIndex = 4
        Me.chMidanbar.Text = "اطلاعات میدان بار"
        Me.chMidanbar.UseVisualStyleBackColor = True
        '
        'chCheck
        '
        Me.chCheck.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chCheck.AutoSize = True
        Me.chCheck.ForeColor = System.Drawing.Color.Black
        Me.chCheck.Location = New System.Drawing.Point(66, 81)
        Me.chCheck.Name = "chCheck"
        Me.chCheck.Size = New System.Drawing.Size(84, 17)
        Me.chCheck.TabIndex = 3
        Me.chCheck.Text = "اطلاعات چک"
        Me.chCheck.UseVisualStyleBackColor = True
        '
        'chDP
        '
        Me.chDP.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chDP.AutoSize = True
        Me.chDP.ForeColor = System.Drawing.Color.Black
        Me.chDP.Location = New System.Drawing.Point(49, 61)
        Me.chDP.Name = "chDP"
        Me.chDP.Size = New System.Drawing.Size(101, 17)
        Me.chDP.TabIndex = 2
        Me.chDP.Text = "اسناد نقد و بانک"
        Me.chDP.UseVisualStyleBackColor = True
        '
        'chAnbar
        '
        Me.chAnbar.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chAnbar.AutoSize = True
        Me.chAnbar.ForeColor = System.Drawing.Color.Black
        Me.chAnbar.Location = New System.Drawing.Point(78, 42)
        Me.chAnbar.Name = "chAnbar"
        Me.chAnbar.Size = New System.Drawing.Size(72, 17)
        Me.chAnbar.TabIndex = 1
        Me.chAnbar.Text = "اسناد انبار"
        Me.chAnbar.UseVisualStyleBackColor = True
        '
        'chSanad
        '
        Me.chSanad.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chSanad.AutoSize = True
        Me.chSanad.ForeColor = System.Drawing.Color.Black
        Me.chSanad.Location = New System.Drawing.Point(47, 23)
        Me.chSanad.Name = "chSanad"
        Me.chSanad.Size = New System.Drawing.Size(103, 17)
        Me.chSanad.TabIndex = 0
        Me.chSanad.Text = "اسناد حسابداری"
        Me.chSanad.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.BackColor = System.Drawing.Color.Moccasin
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.btnCancel.ForeColor = System.Drawing.Color.SaddleBrown
        Me.btnCancel.Location = New System.Drawing.Point(191, 397)
        Me.btnCancel.MaskType = Component_Library.MaskButton.Type.None
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnCancel.SchemeColor = Component_Library.MaskButton.Scheme.None
        Me.btnCancel.Size = New System.Drawing.Size(93, 23)
        Me.btnCancel.TabIndex = 12
        Me.btnCancel.Text = "انصراف"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.BackColor = System.Drawing.Color.Moccasin
        Me.btnOK.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.btnOK.ForeColor = System.Drawing.Color.SaddleBrown
        Me.btnOK.Location = New System.Drawing.Point(302, 397)
        Me.btnOK.MaskType = Component_Library.MaskButton.Type.None
        Me.btnOK.Name = "btnOK"
        Me.btnOK.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnOK.SchemeColor = Component_Library.MaskButton.Scheme.None
        Me.btnOK.Size = New System.Drawing.Size(93, 23)
        Me.btnOK.TabIndex = 11
        Me.btnOK.Text = "تاييد"
        Me.btnOK.UseVisualStyleBackColor = False
        '
        'lblTitle
        '
        Me.lblTitle.Color1 = System.Drawing.Color.Transparent
        Me.lblTitle.Color2 = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblTitle.DataBindings.Add(New System.Windows.Forms.Binding("TextAlign", My.MySettings.Default, "tAlign", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.lblTitle.DataBindings.Add(New System.Windows.Forms.Binding("Size", My.MySettings.Default, "tSize", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.lblTitle.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "tFont", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.lblTitle.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblTitle.Effect = Component_Library.CustomLabel.Effect3D.Shadow_RightBottom
        Me.lblTitle.Font = My.MySettings.Default.tFont
        Me.lblTitle.ForeColor = System.Drawing.Color.FloralWhite
        Me.lblTitle.LinearGradient = Component_Library.CustomLabel.LinearGradients.Vertical
        Me.lblTitle.Location = New System.Drawing.Point(0, 0)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblTitle.Shadow = System.Drawing.Color.SaddleBrown
        Me.lblTitle.Size = My.MySettings.Default.tSize
        Me.lblTitle.TabIndex = 71
        Me.lblTitle.Text = "پاک کردن اطلاعات"
        Me.lblTitle.TextAlign = My.MySettings.Default.tAlign
        '
        'chAll
        '
        Me.chAll.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.chAll.AutoSize = True
        Me.chAll.ForeColor = System.Drawing.Color.Black
        Me.chAll.Location = New System.Drawing.Point(14, 378)
        Me.chAll.Name = "chAll"
        Me.chAll.Size = New System.Drawing.Size(71, 17)
        Me.chAll.TabIndex = 4
        Me.chAll.Text = "کلیه موارد"
        Me.chAll.UseVisualStyleBackColor = True
        '
        'GBGhest
        '
        Me.GBGhest.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GBGhest.Controls.Add(Me.chGhest)
        Me.GBGhest.ForeColor = System.Drawing.Color.OrangeRed
        Me.GBGhest.Location = New System.Drawing.Point(231, 319)
        Me.GBGhest.Name = "GBGhest"
        Me.GBGhest.Size = New System.Drawing.Size(165, 51)
        Me.GBGhest.TabIndex = 2
        Me.GBGhest.TabStop = False
        Me.GBGhest.Text = "اقساط"
        '
        'chGhest
        '
        Me.chGhest.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chGhest.AutoSize = True
        Me.chGhest.ForeColor = System.Drawing.Color.Black
        Me.chGhest.Location = New System.Drawing.Point(60, 21)
        Me.chGhest.Name = "chGhest"
        Me.chGhest.Size = New System.Drawing.Size(91, 17)
        Me.chGhest.TabIndex = 0
        Me.chGhest.Text = "اطلاعات قسط"
        Me.chGhest.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.ForeColor = System.Drawing.Color.Maroon
        Me.TextBox1.Location = New System.Drawing.Point(14, 45)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(377, 21)
        Me.TextBox1.TabIndex = 72
        Me.TextBox1.Text = "توجه : پاک کردن اطلاعات غیرقابل بازیابی است (پشتیبان تهیه کنید)"
        '
        'sysDel
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(408, 425)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.GBGhest)
        Me.Controls.Add(Me.chAll)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.GBCoding)
        Me.Controls.Add(Me.GBAnbar)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.GBSanads)
        Me.Controls.Add(Me.btnOK)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "xFont", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Font = My.MySettings.Default.xFont
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "sysDel"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "پاک کردن اطلاعات"
        Me.GBCoding.ResumeLayout(False)
        Me.GBCoding.PerformLayout()
        Me.GBAnbar.ResumeLayout(False)
        Me.GBAnbar.PerformLayout()
        Me.GBSanads.ResumeLayout(False)
        Me.GBSanads.PerformLayout()
        Me.GBGhest.ResumeLayout(False)
        Me.GBGhest.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnCancel As Component_Library.MaskButton
    Friend WithEvents btnOK As Component_Library.MaskButton
    Friend WithEvents GBCoding As System.Windows.Forms.GroupBox
    Friend WithEvents chkGoroh As System.Windows.Forms.CheckBox
    Friend WithEvents chCoding As System.Windows.Forms.CheckBox
    Friend WithEvents GBAnbar As System.Windows.Forms.GroupBox
    Friend WithEvents chAnaliz As System.Windows.Forms.CheckBox
    Friend WithEvents chPrsn As System.Windows.Forms.CheckBox
    Friend WithEvents chGPrsn As System.Windows.Forms.CheckBox
    Friend WithEvents chMojodi As System.Windows.Forms.CheckBox
    Friend WithEvents chKala As System.Windows.Forms.CheckBox
    Friend WithEvents chGKala As System.Windows.Forms.CheckBox
    Friend WithEvents GBSanads As System.Windows.Forms.GroupBox
    Friend WithEvents chDP As System.Windows.Forms.CheckBox
    Friend WithEvents chAnbar As System.Windows.Forms.CheckBox
    Friend WithEvents chSanad As System.Windows.Forms.CheckBox
    Friend WithEvents lblTitle As Component_Library.CustomLabel
    Friend WithEvents chCheck As System.Windows.Forms.CheckBox
    Friend WithEvents chKEzaf As System.Windows.Forms.CheckBox
    Friend WithEvents chAnbars As System.Windows.Forms.CheckBox
    Friend WithEvents chVahed As System.Windows.Forms.CheckBox
    Friend WithEvents chAll As System.Windows.Forms.CheckBox
    Friend WithEvents GBGhest As System.Windows.Forms.GroupBox
    Friend WithEvents chGhest As System.Windows.Forms.CheckBox
    Friend WithEvents chTashabh As System.Windows.Forms.CheckBox
    Friend WithEvents chmantaghe As System.Windows.Forms.CheckBox
    Friend WithEvents chAnb2 As System.Windows.Forms.CheckBox
    Friend WithEvents chMidanbar As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
End Class
