<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dlgStrCalcMojEnd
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
        Me.components = New System.ComponentModel.Container
        Me.Label2 = New System.Windows.Forms.Label
        Me.btnOK = New Component_Library.MaskButton
        Me.btnCancel = New Component_Library.MaskButton
        Me.grpBox = New System.Windows.Forms.GroupBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.txtDate = New Component_Library.PopupComboBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.txtAnbar = New Component_Library.PopupComboBox
        Me.txtAnbarName = New System.Windows.Forms.Label
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.txtMojEName = New System.Windows.Forms.Label
        Me.txtMojE = New Component_Library.PopupComboBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtMojSName = New System.Windows.Forms.Label
        Me.txtMojS = New Component_Library.PopupComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtShrh = New Component_Library.MaskTextBox
        Me.txtAccName = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtAcc = New Component_Library.PopupComboBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.rdbKharid = New System.Windows.Forms.RadioButton
        Me.rdbVazni = New System.Windows.Forms.RadioButton
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.grpBox.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(330, 17)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(184, 13)
        Me.Label2.TabIndex = 19
        Me.Label2.Text = "روش محاسبه قیمت کالا پایان دوره انبار:"
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnOK.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.btnOK.Location = New System.Drawing.Point(436, 334)
        Me.btnOK.MaskType = Component_Library.MaskButton.Type.Add
        Me.btnOK.Name = "btnOK"
        Me.btnOK.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnOK.SchemeColor = Component_Library.MaskButton.Scheme.Scheme_Green
        Me.btnOK.Size = New System.Drawing.Size(97, 23)
        Me.btnOK.TabIndex = 2
        Me.btnOK.Text = "تایید"
        Me.btnOK.UseVisualStyleBackColor = False
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.btnCancel.Location = New System.Drawing.Point(333, 334)
        Me.btnCancel.MaskType = Component_Library.MaskButton.Type.Cancel
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnCancel.SchemeColor = Component_Library.MaskButton.Scheme.Scheme_Green
        Me.btnCancel.Size = New System.Drawing.Size(94, 23)
        Me.btnCancel.TabIndex = 3
        Me.btnCancel.Text = "انصراف"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'grpBox
        '
        Me.grpBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpBox.Controls.Add(Me.Panel1)
        Me.grpBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.grpBox.Location = New System.Drawing.Point(2, 11)
        Me.grpBox.Name = "grpBox"
        Me.grpBox.Size = New System.Drawing.Size(531, 314)
        Me.grpBox.TabIndex = 0
        Me.grpBox.TabStop = False
        Me.grpBox.Text = "موجودی پایان دوره انبار "
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.txtDate)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.txtAnbar)
        Me.Panel1.Controls.Add(Me.txtAnbarName)
        Me.Panel1.Controls.Add(Me.GroupBox7)
        Me.Panel1.Controls.Add(Me.GroupBox2)
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Controls.Add(Me.txtMojEName)
        Me.Panel1.Controls.Add(Me.txtMojE)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.txtMojSName)
        Me.Panel1.Controls.Add(Me.txtMojS)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.txtShrh)
        Me.Panel1.Controls.Add(Me.txtAccName)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.txtAcc)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.rdbKharid)
        Me.Panel1.Controls.Add(Me.rdbVazni)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Panel1.Location = New System.Drawing.Point(3, 17)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(525, 294)
        Me.Panel1.TabIndex = 0
        '
        'txtDate
        '
        Me.txtDate.FlatComboStyle = Component_Library.PopupComboBox.styles.Flat
        Me.txtDate.Location = New System.Drawing.Point(35, 76)
        Me.txtDate.MaskType = Component_Library.MaskTextBox.Type.LongDate
        Me.txtDate.MaxLength = 32767
        Me.txtDate.MoveWithEnter = True
        Me.txtDate.Name = "txtDate"
        Me.txtDate.ReadOnly = False
        Me.txtDate.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtDate.Size = New System.Drawing.Size(80, 23)
        Me.txtDate.TabIndex = 3
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(124, 81)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(41, 13)
        Me.Label9.TabIndex = 93
        Me.Label9.Text = "تا تاریخ:"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label12
        '
        Me.Label12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(478, 81)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(28, 13)
        Me.Label12.TabIndex = 91
        Me.Label12.Text = "انبار:"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtAnbar
        '
        Me.txtAnbar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAnbar.FlatComboStyle = Component_Library.PopupComboBox.styles.Flat
        Me.txtAnbar.Location = New System.Drawing.Point(407, 76)
        Me.txtAnbar.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtAnbar.MaxLength = 3
        Me.txtAnbar.MoveWithEnter = True
        Me.txtAnbar.Name = "txtAnbar"
        Me.txtAnbar.ReadOnly = False
        Me.txtAnbar.Size = New System.Drawing.Size(63, 23)
        Me.txtAnbar.TabIndex = 2
        '
        'txtAnbarName
        '
        Me.txtAnbarName.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAnbarName.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.txtAnbarName.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtAnbarName.Location = New System.Drawing.Point(189, 76)
        Me.txtAnbarName.Name = "txtAnbarName"
        Me.txtAnbarName.Size = New System.Drawing.Size(214, 22)
        Me.txtAnbarName.TabIndex = 90
        '
        'GroupBox7
        '
        Me.GroupBox7.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox7.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.GroupBox7.Controls.Add(Me.GroupBox8)
        Me.GroupBox7.Location = New System.Drawing.Point(12, 108)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(500, 3)
        Me.GroupBox7.TabIndex = 88
        Me.GroupBox7.TabStop = False
        '
        'GroupBox8
        '
        Me.GroupBox8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox8.BackColor = System.Drawing.Color.AntiqueWhite
        Me.GroupBox8.Location = New System.Drawing.Point(0, 37)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(498, 4)
        Me.GroupBox8.TabIndex = 32
        Me.GroupBox8.TabStop = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.GroupBox2.Controls.Add(Me.GroupBox3)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 194)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(500, 3)
        Me.GroupBox2.TabIndex = 87
        Me.GroupBox2.TabStop = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.BackColor = System.Drawing.Color.AntiqueWhite
        Me.GroupBox3.Location = New System.Drawing.Point(0, 36)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(498, 3)
        Me.GroupBox3.TabIndex = 32
        Me.GroupBox3.TabStop = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.GroupBox1.Controls.Add(Me.GroupBox4)
        Me.GroupBox1.Location = New System.Drawing.Point(16, 241)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(498, 4)
        Me.GroupBox1.TabIndex = 86
        Me.GroupBox1.TabStop = False
        '
        'GroupBox4
        '
        Me.GroupBox4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox4.BackColor = System.Drawing.Color.AntiqueWhite
        Me.GroupBox4.Location = New System.Drawing.Point(0, 34)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(498, 5)
        Me.GroupBox4.TabIndex = 0
        Me.GroupBox4.TabStop = False
        '
        'txtMojEName
        '
        Me.txtMojEName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMojEName.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.txtMojEName.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtMojEName.Location = New System.Drawing.Point(10, 158)
        Me.txtMojEName.Name = "txtMojEName"
        Me.txtMojEName.Size = New System.Drawing.Size(228, 21)
        Me.txtMojEName.TabIndex = 60
        '
        'txtMojE
        '
        Me.txtMojE.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMojE.FlatComboStyle = Component_Library.PopupComboBox.styles.Flat
        Me.txtMojE.Location = New System.Drawing.Point(244, 158)
        Me.txtMojE.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtMojE.MaxLength = 8
        Me.txtMojE.MoveWithEnter = True
        Me.txtMojE.Name = "txtMojE"
        Me.txtMojE.ReadOnly = False
        Me.txtMojE.Size = New System.Drawing.Size(100, 23)
        Me.txtMojE.TabIndex = 5
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(349, 162)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(161, 13)
        Me.Label5.TabIndex = 61
        Me.Label5.Text = "کد حساب موجودی پایان دوره انبار:"
        '
        'txtMojSName
        '
        Me.txtMojSName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMojSName.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.txtMojSName.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtMojSName.Location = New System.Drawing.Point(10, 118)
        Me.txtMojSName.Name = "txtMojSName"
        Me.txtMojSName.Size = New System.Drawing.Size(228, 22)
        Me.txtMojSName.TabIndex = 57
        '
        'txtMojS
        '
        Me.txtMojS.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMojS.FlatComboStyle = Component_Library.PopupComboBox.styles.Flat
        Me.txtMojS.Location = New System.Drawing.Point(244, 118)
        Me.txtMojS.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtMojS.MaxLength = 8
        Me.txtMojS.MoveWithEnter = True
        Me.txtMojS.Name = "txtMojS"
        Me.txtMojS.ReadOnly = False
        Me.txtMojS.Size = New System.Drawing.Size(100, 23)
        Me.txtMojS.TabIndex = 4
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(347, 125)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(157, 13)
        Me.Label3.TabIndex = 58
        Me.Label3.Text = "کد حساب موجودی اول دوره انبار:"
        '
        'txtShrh
        '
        Me.txtShrh.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtShrh.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtShrh.FlatComboStyle = Component_Library.MaskTextBox.styles.Flat
        Me.txtShrh.Location = New System.Drawing.Point(10, 258)
        Me.txtShrh.MaskType = Component_Library.MaskTextBox.Type.None
        Me.txtShrh.MaxFixLength = 0
        Me.txtShrh.MaxFloatLength = 0
        Me.txtShrh.MaxLength = 80
        Me.txtShrh.MaxValue = Nothing
        Me.txtShrh.MinValue = Nothing
        Me.txtShrh.MoveWithEnter = False
        Me.txtShrh.Name = "txtShrh"
        Me.txtShrh.Size = New System.Drawing.Size(394, 21)
        Me.txtShrh.TabIndex = 7
        Me.txtShrh.Text = "انتقال به حساب عملکرد کالا"
        '
        'txtAccName
        '
        Me.txtAccName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAccName.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.txtAccName.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtAccName.Location = New System.Drawing.Point(10, 209)
        Me.txtAccName.Name = "txtAccName"
        Me.txtAccName.Size = New System.Drawing.Size(229, 22)
        Me.txtAccName.TabIndex = 52
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(417, 258)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(73, 13)
        Me.Label1.TabIndex = 55
        Me.Label1.Text = "شرح ردیف ها:"
        '
        'txtAcc
        '
        Me.txtAcc.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAcc.FlatComboStyle = Component_Library.PopupComboBox.styles.Flat
        Me.txtAcc.Location = New System.Drawing.Point(244, 209)
        Me.txtAcc.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtAcc.MaxLength = 8
        Me.txtAcc.MoveWithEnter = True
        Me.txtAcc.Name = "txtAcc"
        Me.txtAcc.ReadOnly = False
        Me.txtAcc.Size = New System.Drawing.Size(100, 23)
        Me.txtAcc.TabIndex = 6
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(352, 213)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(111, 13)
        Me.Label4.TabIndex = 54
        Me.Label4.Text = "کد حساب عملکرد کالا:"
        '
        'rdbKharid
        '
        Me.rdbKharid.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rdbKharid.AutoSize = True
        Me.rdbKharid.Checked = True
        Me.rdbKharid.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.rdbKharid.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rdbKharid.Location = New System.Drawing.Point(185, 34)
        Me.rdbKharid.Name = "rdbKharid"
        Me.rdbKharid.Size = New System.Drawing.Size(128, 18)
        Me.rdbKharid.TabIndex = 1
        Me.rdbKharid.TabStop = True
        Me.rdbKharid.Text = "آخرین قیمت خرید کالا"
        '
        'rdbVazni
        '
        Me.rdbVazni.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rdbVazni.AutoSize = True
        Me.rdbVazni.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rdbVazni.Location = New System.Drawing.Point(224, 11)
        Me.rdbVazni.Name = "rdbVazni"
        Me.rdbVazni.Size = New System.Drawing.Size(89, 17)
        Me.rdbVazni.TabIndex = 0
        Me.rdbVazni.Text = "میانگین موزون"
        '
        'GroupBox5
        '
        Me.GroupBox5.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox5.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.GroupBox5.Controls.Add(Me.GroupBox6)
        Me.GroupBox5.Location = New System.Drawing.Point(25, 99)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(492, 2)
        Me.GroupBox5.TabIndex = 87
        Me.GroupBox5.TabStop = False
        '
        'GroupBox6
        '
        Me.GroupBox6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox6.BackColor = System.Drawing.Color.AntiqueWhite
        Me.GroupBox6.Location = New System.Drawing.Point(0, 36)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(493, 3)
        Me.GroupBox6.TabIndex = 32
        Me.GroupBox6.TabStop = False
        '
        'dlgStrCalcMojEnd
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 14)
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(541, 370)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.grpBox)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "xFont", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Font = My.MySettings.Default.xFont
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "dlgStrCalcMojEnd"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "عملیات محاسبه موجودی پایان دوره انبار"
        Me.grpBox.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents txtDate As Component_Library.PopupComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnOK As Component_Library.MaskButton
    Friend WithEvents btnCancel As Component_Library.MaskButton
    Friend WithEvents grpBox As System.Windows.Forms.GroupBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents txtShrh As Component_Library.MaskTextBox
    Friend WithEvents txtAccName As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtAcc As Component_Library.PopupComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtMojSName As System.Windows.Forms.Label
    Friend WithEvents txtMojS As Component_Library.PopupComboBox
    Friend WithEvents txtMojEName As System.Windows.Forms.Label
    Friend WithEvents txtMojE As Component_Library.PopupComboBox
    Friend WithEvents txtAnbar As Component_Library.PopupComboBox
    Friend WithEvents txtAnbarName As System.Windows.Forms.Label
    Friend WithEvents rdbVazni As System.Windows.Forms.RadioButton
    Friend WithEvents rdbKharid As System.Windows.Forms.RadioButton
End Class
