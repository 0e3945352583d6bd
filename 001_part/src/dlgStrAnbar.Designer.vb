<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dlgStrAnbar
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
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.cmbAcc19 = New Component_Library.PopupComboBox
        Me.txtAcc19 = New System.Windows.Forms.Label
        Me.cmbAcc22 = New Component_Library.PopupComboBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.txtAcc22 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.txtAcc2 = New System.Windows.Forms.Label
        Me.cmbAcc2 = New Component_Library.PopupComboBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtAcc24 = New System.Windows.Forms.Label
        Me.cmbAcc24 = New Component_Library.PopupComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtAcc9 = New System.Windows.Forms.Label
        Me.cmbAcc9 = New Component_Library.PopupComboBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.cmbAcc16 = New Component_Library.PopupComboBox
        Me.txtAcc16 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtAcc14 = New System.Windows.Forms.Label
        Me.cmbAcc14 = New Component_Library.PopupComboBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.cmbAcc12 = New Component_Library.PopupComboBox
        Me.txtAcc12 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.cmbAcc10 = New Component_Library.PopupComboBox
        Me.txtAcc10 = New System.Windows.Forms.Label
        Me.grpKindHsb = New System.Windows.Forms.GroupBox
        Me.cmbAcc7 = New Component_Library.PopupComboBox
        Me.txtAcc7 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.cmbAcc6 = New Component_Library.PopupComboBox
        Me.txtAcc6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.cmbAcc3 = New Component_Library.PopupComboBox
        Me.txtAcc3 = New System.Windows.Forms.Label
        Me.txtAcc1 = New System.Windows.Forms.Label
        Me.cmbAcc1 = New Component_Library.PopupComboBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.lable = New System.Windows.Forms.Label
        Me.btnOk = New Component_Library.MaskButton
        Me.btnCancel = New Component_Library.MaskButton
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.chKhas = New System.Windows.Forms.CheckBox
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.grpKindHsb.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.cmbAcc19)
        Me.GroupBox3.Controls.Add(Me.txtAcc19)
        Me.GroupBox3.Controls.Add(Me.cmbAcc22)
        Me.GroupBox3.Controls.Add(Me.Label21)
        Me.GroupBox3.Controls.Add(Me.txtAcc22)
        Me.GroupBox3.Controls.Add(Me.Label12)
        Me.GroupBox3.Location = New System.Drawing.Point(10, 170)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(392, 95)
        Me.GroupBox3.TabIndex = 3
        Me.GroupBox3.TabStop = False
        '
        'cmbAcc19
        '
        Me.cmbAcc19.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbAcc19.FlatComboStyle = Component_Library.PopupComboBox.styles.Flat
        Me.cmbAcc19.ForeColor = System.Drawing.Color.DarkSeaGreen
        Me.cmbAcc19.Location = New System.Drawing.Point(158, 24)
        Me.cmbAcc19.MaskType = Component_Library.MaskTextBox.Type.Digit
        Me.cmbAcc19.MaxLength = 8
        Me.cmbAcc19.MoveWithEnter = False
        Me.cmbAcc19.Name = "cmbAcc19"
        Me.cmbAcc19.ReadOnly = False
        Me.cmbAcc19.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmbAcc19.Size = New System.Drawing.Size(96, 23)
        Me.cmbAcc19.TabIndex = 0
        '
        'txtAcc19
        '
        Me.txtAcc19.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAcc19.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.txtAcc19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtAcc19.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.txtAcc19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.txtAcc19.Location = New System.Drawing.Point(9, 24)
        Me.txtAcc19.Name = "txtAcc19"
        Me.txtAcc19.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtAcc19.Size = New System.Drawing.Size(147, 19)
        Me.txtAcc19.TabIndex = 68
        '
        'cmbAcc22
        '
        Me.cmbAcc22.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbAcc22.FlatComboStyle = Component_Library.PopupComboBox.styles.Flat
        Me.cmbAcc22.ForeColor = System.Drawing.Color.DarkSeaGreen
        Me.cmbAcc22.Location = New System.Drawing.Point(158, 53)
        Me.cmbAcc22.MaskType = Component_Library.MaskTextBox.Type.Digit
        Me.cmbAcc22.MaxLength = 8
        Me.cmbAcc22.MoveWithEnter = False
        Me.cmbAcc22.Name = "cmbAcc22"
        Me.cmbAcc22.ReadOnly = False
        Me.cmbAcc22.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmbAcc22.Size = New System.Drawing.Size(96, 23)
        Me.cmbAcc22.TabIndex = 1
        '
        'Label21
        '
        Me.Label21.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label21.AutoSize = True
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Location = New System.Drawing.Point(256, 57)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(95, 13)
        Me.Label21.TabIndex = 66
        Me.Label21.Text = "كد پورسانت فروش:"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtAcc22
        '
        Me.txtAcc22.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAcc22.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.txtAcc22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtAcc22.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.txtAcc22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.txtAcc22.Location = New System.Drawing.Point(9, 53)
        Me.txtAcc22.Name = "txtAcc22"
        Me.txtAcc22.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtAcc22.Size = New System.Drawing.Size(147, 19)
        Me.txtAcc22.TabIndex = 62
        '
        'Label12
        '
        Me.Label12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label12.AutoSize = True
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(256, 28)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(105, 13)
        Me.Label12.TabIndex = 67
        Me.Label12.Text = "كد موجودي پايان انبار:"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.txtAcc2)
        Me.GroupBox2.Controls.Add(Me.cmbAcc2)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.txtAcc24)
        Me.GroupBox2.Controls.Add(Me.cmbAcc24)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.txtAcc9)
        Me.GroupBox2.Controls.Add(Me.cmbAcc9)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Location = New System.Drawing.Point(410, 170)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(399, 124)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        '
        'txtAcc2
        '
        Me.txtAcc2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAcc2.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.txtAcc2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtAcc2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.txtAcc2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.txtAcc2.Location = New System.Drawing.Point(8, 53)
        Me.txtAcc2.Name = "txtAcc2"
        Me.txtAcc2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtAcc2.Size = New System.Drawing.Size(159, 19)
        Me.txtAcc2.TabIndex = 75
        '
        'cmbAcc2
        '
        Me.cmbAcc2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbAcc2.FlatComboStyle = Component_Library.PopupComboBox.styles.Flat
        Me.cmbAcc2.ForeColor = System.Drawing.Color.DarkSeaGreen
        Me.cmbAcc2.Location = New System.Drawing.Point(169, 53)
        Me.cmbAcc2.MaskType = Component_Library.MaskTextBox.Type.Digit
        Me.cmbAcc2.MaxLength = 8
        Me.cmbAcc2.MoveWithEnter = False
        Me.cmbAcc2.Name = "cmbAcc2"
        Me.cmbAcc2.ReadOnly = False
        Me.cmbAcc2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmbAcc2.Size = New System.Drawing.Size(94, 23)
        Me.cmbAcc2.TabIndex = 73
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(265, 57)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(88, 13)
        Me.Label5.TabIndex = 74
        Me.Label5.Text = "کد پورسانت خرید:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtAcc24
        '
        Me.txtAcc24.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAcc24.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.txtAcc24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtAcc24.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.txtAcc24.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.txtAcc24.Location = New System.Drawing.Point(8, 83)
        Me.txtAcc24.Name = "txtAcc24"
        Me.txtAcc24.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtAcc24.Size = New System.Drawing.Size(159, 19)
        Me.txtAcc24.TabIndex = 72
        '
        'cmbAcc24
        '
        Me.cmbAcc24.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbAcc24.FlatComboStyle = Component_Library.PopupComboBox.styles.Flat
        Me.cmbAcc24.ForeColor = System.Drawing.Color.DarkSeaGreen
        Me.cmbAcc24.Location = New System.Drawing.Point(169, 83)
        Me.cmbAcc24.MaskType = Component_Library.MaskTextBox.Type.Digit
        Me.cmbAcc24.MaxLength = 8
        Me.cmbAcc24.MoveWithEnter = False
        Me.cmbAcc24.Name = "cmbAcc24"
        Me.cmbAcc24.ReadOnly = False
        Me.cmbAcc24.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmbAcc24.Size = New System.Drawing.Size(94, 23)
        Me.cmbAcc24.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(265, 87)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(77, 13)
        Me.Label2.TabIndex = 71
        Me.Label2.Text = "کد عملکرد کالا:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtAcc9
        '
        Me.txtAcc9.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAcc9.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.txtAcc9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtAcc9.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.txtAcc9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.txtAcc9.Location = New System.Drawing.Point(8, 24)
        Me.txtAcc9.Name = "txtAcc9"
        Me.txtAcc9.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtAcc9.Size = New System.Drawing.Size(159, 19)
        Me.txtAcc9.TabIndex = 69
        '
        'cmbAcc9
        '
        Me.cmbAcc9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbAcc9.FlatComboStyle = Component_Library.PopupComboBox.styles.Flat
        Me.cmbAcc9.ForeColor = System.Drawing.Color.DarkSeaGreen
        Me.cmbAcc9.Location = New System.Drawing.Point(169, 24)
        Me.cmbAcc9.MaskType = Component_Library.MaskTextBox.Type.Digit
        Me.cmbAcc9.MaxLength = 8
        Me.cmbAcc9.MoveWithEnter = False
        Me.cmbAcc9.Name = "cmbAcc9"
        Me.cmbAcc9.ReadOnly = False
        Me.cmbAcc9.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmbAcc9.Size = New System.Drawing.Size(94, 23)
        Me.cmbAcc9.TabIndex = 0
        '
        'Label9
        '
        Me.Label9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label9.AutoSize = True
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(266, 28)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(87, 13)
        Me.Label9.TabIndex = 65
        Me.Label9.Text = "كد موجودي اوليه:"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.cmbAcc16)
        Me.GroupBox1.Controls.Add(Me.txtAcc16)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.txtAcc14)
        Me.GroupBox1.Controls.Add(Me.cmbAcc14)
        Me.GroupBox1.Controls.Add(Me.Label18)
        Me.GroupBox1.Controls.Add(Me.Label24)
        Me.GroupBox1.Controls.Add(Me.cmbAcc12)
        Me.GroupBox1.Controls.Add(Me.txtAcc12)
        Me.GroupBox1.Controls.Add(Me.Label27)
        Me.GroupBox1.Controls.Add(Me.cmbAcc10)
        Me.GroupBox1.Controls.Add(Me.txtAcc10)
        Me.GroupBox1.ForeColor = System.Drawing.Color.ForestGreen
        Me.GroupBox1.Location = New System.Drawing.Point(10, 11)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(391, 157)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "خروجي انبار"
        '
        'cmbAcc16
        '
        Me.cmbAcc16.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbAcc16.FlatComboStyle = Component_Library.PopupComboBox.styles.Flat
        Me.cmbAcc16.ForeColor = System.Drawing.Color.DarkSeaGreen
        Me.cmbAcc16.Location = New System.Drawing.Point(161, 118)
        Me.cmbAcc16.MaskType = Component_Library.MaskTextBox.Type.Digit
        Me.cmbAcc16.MaxLength = 8
        Me.cmbAcc16.MoveWithEnter = False
        Me.cmbAcc16.Name = "cmbAcc16"
        Me.cmbAcc16.ReadOnly = False
        Me.cmbAcc16.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmbAcc16.Size = New System.Drawing.Size(94, 23)
        Me.cmbAcc16.TabIndex = 3
        '
        'txtAcc16
        '
        Me.txtAcc16.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAcc16.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.txtAcc16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtAcc16.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.txtAcc16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.txtAcc16.Location = New System.Drawing.Point(9, 118)
        Me.txtAcc16.Name = "txtAcc16"
        Me.txtAcc16.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtAcc16.Size = New System.Drawing.Size(147, 19)
        Me.txtAcc16.TabIndex = 57
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(257, 122)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(69, 13)
        Me.Label6.TabIndex = 56
        Me.Label6.Text = "كد حواله انبار:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtAcc14
        '
        Me.txtAcc14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAcc14.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.txtAcc14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtAcc14.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.txtAcc14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.txtAcc14.Location = New System.Drawing.Point(9, 88)
        Me.txtAcc14.Name = "txtAcc14"
        Me.txtAcc14.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtAcc14.Size = New System.Drawing.Size(147, 19)
        Me.txtAcc14.TabIndex = 4
        '
        'cmbAcc14
        '
        Me.cmbAcc14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbAcc14.FlatComboStyle = Component_Library.PopupComboBox.styles.Flat
        Me.cmbAcc14.ForeColor = System.Drawing.Color.DarkSeaGreen
        Me.cmbAcc14.Location = New System.Drawing.Point(159, 86)
        Me.cmbAcc14.MaskType = Component_Library.MaskTextBox.Type.Digit
        Me.cmbAcc14.MaxLength = 8
        Me.cmbAcc14.MoveWithEnter = False
        Me.cmbAcc14.Name = "cmbAcc14"
        Me.cmbAcc14.ReadOnly = False
        Me.cmbAcc14.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmbAcc14.Size = New System.Drawing.Size(96, 23)
        Me.cmbAcc14.TabIndex = 2
        '
        'Label18
        '
        Me.Label18.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label18.AutoSize = True
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(256, 90)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(79, 13)
        Me.Label18.TabIndex = 52
        Me.Label18.Text = "كد مرجوع خريد:"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label24
        '
        Me.Label24.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label24.AutoSize = True
        Me.Label24.ForeColor = System.Drawing.Color.Black
        Me.Label24.Location = New System.Drawing.Point(257, 26)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(71, 13)
        Me.Label24.TabIndex = 43
        Me.Label24.Text = "كد فروش كالا:"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'cmbAcc12
        '
        Me.cmbAcc12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbAcc12.FlatComboStyle = Component_Library.PopupComboBox.styles.Flat
        Me.cmbAcc12.ForeColor = System.Drawing.Color.DarkSeaGreen
        Me.cmbAcc12.Location = New System.Drawing.Point(159, 54)
        Me.cmbAcc12.MaskType = Component_Library.MaskTextBox.Type.Digit
        Me.cmbAcc12.MaxLength = 8
        Me.cmbAcc12.MoveWithEnter = False
        Me.cmbAcc12.Name = "cmbAcc12"
        Me.cmbAcc12.ReadOnly = False
        Me.cmbAcc12.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmbAcc12.Size = New System.Drawing.Size(96, 23)
        Me.cmbAcc12.TabIndex = 1
        '
        'txtAcc12
        '
        Me.txtAcc12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAcc12.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.txtAcc12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtAcc12.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.txtAcc12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.txtAcc12.Location = New System.Drawing.Point(9, 55)
        Me.txtAcc12.Name = "txtAcc12"
        Me.txtAcc12.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtAcc12.Size = New System.Drawing.Size(147, 19)
        Me.txtAcc12.TabIndex = 2
        '
        'Label27
        '
        Me.Label27.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label27.AutoSize = True
        Me.Label27.ForeColor = System.Drawing.Color.Black
        Me.Label27.Location = New System.Drawing.Point(256, 58)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(76, 13)
        Me.Label27.TabIndex = 37
        Me.Label27.Text = "كد تعديل كسر:"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'cmbAcc10
        '
        Me.cmbAcc10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbAcc10.FlatComboStyle = Component_Library.PopupComboBox.styles.Flat
        Me.cmbAcc10.ForeColor = System.Drawing.Color.DarkSeaGreen
        Me.cmbAcc10.Location = New System.Drawing.Point(159, 22)
        Me.cmbAcc10.MaskType = Component_Library.MaskTextBox.Type.Digit
        Me.cmbAcc10.MaxLength = 8
        Me.cmbAcc10.MoveWithEnter = False
        Me.cmbAcc10.Name = "cmbAcc10"
        Me.cmbAcc10.ReadOnly = False
        Me.cmbAcc10.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmbAcc10.Size = New System.Drawing.Size(96, 23)
        Me.cmbAcc10.TabIndex = 0
        '
        'txtAcc10
        '
        Me.txtAcc10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAcc10.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.txtAcc10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtAcc10.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.txtAcc10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.txtAcc10.Location = New System.Drawing.Point(9, 22)
        Me.txtAcc10.Name = "txtAcc10"
        Me.txtAcc10.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtAcc10.Size = New System.Drawing.Size(147, 19)
        Me.txtAcc10.TabIndex = 0
        '
        'grpKindHsb
        '
        Me.grpKindHsb.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpKindHsb.Controls.Add(Me.cmbAcc7)
        Me.grpKindHsb.Controls.Add(Me.txtAcc7)
        Me.grpKindHsb.Controls.Add(Me.Label3)
        Me.grpKindHsb.Controls.Add(Me.cmbAcc6)
        Me.grpKindHsb.Controls.Add(Me.txtAcc6)
        Me.grpKindHsb.Controls.Add(Me.Label7)
        Me.grpKindHsb.Controls.Add(Me.cmbAcc3)
        Me.grpKindHsb.Controls.Add(Me.txtAcc3)
        Me.grpKindHsb.Controls.Add(Me.txtAcc1)
        Me.grpKindHsb.Controls.Add(Me.cmbAcc1)
        Me.grpKindHsb.Controls.Add(Me.Label4)
        Me.grpKindHsb.Controls.Add(Me.lable)
        Me.grpKindHsb.ForeColor = System.Drawing.Color.ForestGreen
        Me.grpKindHsb.Location = New System.Drawing.Point(410, 11)
        Me.grpKindHsb.Name = "grpKindHsb"
        Me.grpKindHsb.Size = New System.Drawing.Size(399, 157)
        Me.grpKindHsb.TabIndex = 0
        Me.grpKindHsb.TabStop = False
        Me.grpKindHsb.Text = "ورودي انبار"
        '
        'cmbAcc7
        '
        Me.cmbAcc7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbAcc7.FlatComboStyle = Component_Library.PopupComboBox.styles.Flat
        Me.cmbAcc7.ForeColor = System.Drawing.Color.DarkSeaGreen
        Me.cmbAcc7.Location = New System.Drawing.Point(169, 118)
        Me.cmbAcc7.MaskType = Component_Library.MaskTextBox.Type.Digit
        Me.cmbAcc7.MaxLength = 8
        Me.cmbAcc7.MoveWithEnter = False
        Me.cmbAcc7.Name = "cmbAcc7"
        Me.cmbAcc7.ReadOnly = False
        Me.cmbAcc7.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmbAcc7.Size = New System.Drawing.Size(94, 23)
        Me.cmbAcc7.TabIndex = 3
        '
        'txtAcc7
        '
        Me.txtAcc7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAcc7.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.txtAcc7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtAcc7.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.txtAcc7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.txtAcc7.Location = New System.Drawing.Point(8, 118)
        Me.txtAcc7.Name = "txtAcc7"
        Me.txtAcc7.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtAcc7.Size = New System.Drawing.Size(159, 19)
        Me.txtAcc7.TabIndex = 57
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(265, 122)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(70, 13)
        Me.Label3.TabIndex = 56
        Me.Label3.Text = "كد رسید انبار:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'cmbAcc6
        '
        Me.cmbAcc6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbAcc6.FlatComboStyle = Component_Library.PopupComboBox.styles.Flat
        Me.cmbAcc6.ForeColor = System.Drawing.Color.DarkSeaGreen
        Me.cmbAcc6.Location = New System.Drawing.Point(169, 86)
        Me.cmbAcc6.MaskType = Component_Library.MaskTextBox.Type.Digit
        Me.cmbAcc6.MaxLength = 8
        Me.cmbAcc6.MoveWithEnter = False
        Me.cmbAcc6.Name = "cmbAcc6"
        Me.cmbAcc6.ReadOnly = False
        Me.cmbAcc6.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmbAcc6.Size = New System.Drawing.Size(94, 23)
        Me.cmbAcc6.TabIndex = 2
        '
        'txtAcc6
        '
        Me.txtAcc6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAcc6.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.txtAcc6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtAcc6.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.txtAcc6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.txtAcc6.Location = New System.Drawing.Point(8, 86)
        Me.txtAcc6.Name = "txtAcc6"
        Me.txtAcc6.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtAcc6.Size = New System.Drawing.Size(159, 19)
        Me.txtAcc6.TabIndex = 54
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(265, 90)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(86, 13)
        Me.Label7.TabIndex = 52
        Me.Label7.Text = "كد مرجوع فروش:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'cmbAcc3
        '
        Me.cmbAcc3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbAcc3.FlatComboStyle = Component_Library.PopupComboBox.styles.Flat
        Me.cmbAcc3.ForeColor = System.Drawing.Color.DarkSeaGreen
        Me.cmbAcc3.Location = New System.Drawing.Point(169, 54)
        Me.cmbAcc3.MaskType = Component_Library.MaskTextBox.Type.Digit
        Me.cmbAcc3.MaxLength = 8
        Me.cmbAcc3.MoveWithEnter = False
        Me.cmbAcc3.Name = "cmbAcc3"
        Me.cmbAcc3.ReadOnly = False
        Me.cmbAcc3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmbAcc3.Size = New System.Drawing.Size(94, 23)
        Me.cmbAcc3.TabIndex = 1
        '
        'txtAcc3
        '
        Me.txtAcc3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAcc3.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.txtAcc3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtAcc3.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.txtAcc3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.txtAcc3.Location = New System.Drawing.Point(8, 54)
        Me.txtAcc3.Name = "txtAcc3"
        Me.txtAcc3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtAcc3.Size = New System.Drawing.Size(159, 19)
        Me.txtAcc3.TabIndex = 45
        '
        'txtAcc1
        '
        Me.txtAcc1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAcc1.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.txtAcc1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtAcc1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.txtAcc1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.txtAcc1.Location = New System.Drawing.Point(8, 22)
        Me.txtAcc1.Name = "txtAcc1"
        Me.txtAcc1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtAcc1.Size = New System.Drawing.Size(159, 19)
        Me.txtAcc1.TabIndex = 44
        '
        'cmbAcc1
        '
        Me.cmbAcc1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbAcc1.FlatComboStyle = Component_Library.PopupComboBox.styles.Flat
        Me.cmbAcc1.ForeColor = System.Drawing.Color.DarkSeaGreen
        Me.cmbAcc1.Location = New System.Drawing.Point(169, 22)
        Me.cmbAcc1.MaskType = Component_Library.MaskTextBox.Type.Digit
        Me.cmbAcc1.MaxLength = 8
        Me.cmbAcc1.MoveWithEnter = False
        Me.cmbAcc1.Name = "cmbAcc1"
        Me.cmbAcc1.ReadOnly = False
        Me.cmbAcc1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmbAcc1.Size = New System.Drawing.Size(94, 23)
        Me.cmbAcc1.TabIndex = 0
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(264, 26)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(64, 13)
        Me.Label4.TabIndex = 43
        Me.Label4.Text = "كد خريد كالا:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lable
        '
        Me.lable.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lable.AutoSize = True
        Me.lable.ForeColor = System.Drawing.Color.Black
        Me.lable.Location = New System.Drawing.Point(264, 58)
        Me.lable.Name = "lable"
        Me.lable.Size = New System.Drawing.Size(80, 13)
        Me.lable.TabIndex = 37
        Me.lable.Text = "كد تعديل اضافه:"
        Me.lable.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'btnOk
        '
        Me.btnOk.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOk.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnOk.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOk.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.btnOk.Location = New System.Drawing.Point(715, 307)
        Me.btnOk.MaskType = Component_Library.MaskButton.Type.Ok
        Me.btnOk.Name = "btnOk"
        Me.btnOk.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnOk.SchemeColor = Component_Library.MaskButton.Scheme.Green
        Me.btnOk.Size = New System.Drawing.Size(93, 23)
        Me.btnOk.TabIndex = 4
        Me.btnOk.Text = "تاييد"
        Me.btnOk.UseVisualStyleBackColor = False
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.btnCancel.Location = New System.Drawing.Point(619, 307)
        Me.btnCancel.MaskType = Component_Library.MaskButton.Type.Cancel
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnCancel.SchemeColor = Component_Library.MaskButton.Scheme.Green
        Me.btnCancel.Size = New System.Drawing.Size(93, 23)
        Me.btnCancel.TabIndex = 5
        Me.btnCancel.Text = "انصراف"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'chKhas
        '
        Me.chKhas.AutoSize = True
        Me.chKhas.Checked = True
        Me.chKhas.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chKhas.Location = New System.Drawing.Point(12, 284)
        Me.chKhas.Name = "chKhas"
        Me.chKhas.Size = New System.Drawing.Size(186, 17)
        Me.chKhas.TabIndex = 6
        Me.chKhas.Text = "تعيين كد حسابداري براي انبار خاص"
        Me.chKhas.UseVisualStyleBackColor = True
        '
        'dlgStrAnbar
        '
        Me.AcceptButton = Me.btnOk
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(819, 342)
        Me.Controls.Add(Me.chKhas)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.grpKindHsb)
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.btnCancel)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "xFont", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Font = My.MySettings.Default.xFont
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "dlgStrAnbar"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "معرفی کدینگ انبار"
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.grpKindHsb.ResumeLayout(False)
        Me.grpKindHsb.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents cmbAcc19 As Component_Library.PopupComboBox
    Friend WithEvents txtAcc19 As System.Windows.Forms.Label
    Friend WithEvents cmbAcc22 As Component_Library.PopupComboBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents txtAcc22 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents txtAcc9 As System.Windows.Forms.Label
    Friend WithEvents cmbAcc9 As Component_Library.PopupComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtAcc14 As System.Windows.Forms.Label
    Friend WithEvents cmbAcc14 As Component_Library.PopupComboBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents cmbAcc12 As Component_Library.PopupComboBox
    Friend WithEvents txtAcc12 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents cmbAcc10 As Component_Library.PopupComboBox
    Friend WithEvents txtAcc10 As System.Windows.Forms.Label
    Friend WithEvents grpKindHsb As System.Windows.Forms.GroupBox
    Friend WithEvents cmbAcc6 As Component_Library.PopupComboBox
    Friend WithEvents txtAcc6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents cmbAcc3 As Component_Library.PopupComboBox
    Friend WithEvents txtAcc3 As System.Windows.Forms.Label
    Friend WithEvents txtAcc1 As System.Windows.Forms.Label
    Friend WithEvents cmbAcc1 As Component_Library.PopupComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lable As System.Windows.Forms.Label
    Friend WithEvents txtAcc24 As System.Windows.Forms.Label
    Friend WithEvents cmbAcc24 As Component_Library.PopupComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents chKhas As System.Windows.Forms.CheckBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents btnCancel As Component_Library.MaskButton
    Friend WithEvents btnOk As Component_Library.MaskButton
    Friend WithEvents cmbAcc16 As Component_Library.PopupComboBox
    Friend WithEvents txtAcc16 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents cmbAcc7 As Component_Library.PopupComboBox
    Friend WithEvents txtAcc7 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtAcc2 As System.Windows.Forms.Label
    Friend WithEvents cmbAcc2 As Component_Library.PopupComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
End Class
