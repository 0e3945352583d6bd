<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptfrmStrForosh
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
        Me.txtMarkzName = New System.Windows.Forms.Label
        Me.btnCancel = New Component_Library.MaskButton
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.txtDateFrom = New Component_Library.PopupComboBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtDateTo = New Component_Library.PopupComboBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.btnReport = New Component_Library.MaskButton
        Me.txtMarkz = New Component_Library.PopupComboBox
        Me.grpGoroh = New System.Windows.Forms.GroupBox
        Me.txtAnbarName = New System.Windows.Forms.Label
        Me.txtAnbar = New Component_Library.PopupComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.rdbgroup = New System.Windows.Forms.RadioButton
        Me.rdbKala = New System.Windows.Forms.RadioButton
        Me.rdbAshkhas = New System.Windows.Forms.RadioButton
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.txtKalaName1 = New System.Windows.Forms.Label
        Me.txtKala1 = New Component_Library.PopupComboBox
        Me.txtKala2 = New Component_Library.PopupComboBox
        Me.txtKalaName2 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.txtGrpKalaName1 = New System.Windows.Forms.Label
        Me.txtGrpKala1 = New Component_Library.PopupComboBox
        Me.txtGrpKala2 = New Component_Library.PopupComboBox
        Me.txtGrpKalaName2 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.txtvizitor = New Component_Library.PopupComboBox
        Me.txtVizitorName = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.txtMoshtariName1 = New System.Windows.Forms.Label
        Me.txtMoshtari1 = New Component_Library.PopupComboBox
        Me.txtMoshtari2 = New Component_Library.PopupComboBox
        Me.txtMoshtariName2 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.txtGrpMoshtariName1 = New System.Windows.Forms.Label
        Me.txtGrpMoshtari1 = New Component_Library.PopupComboBox
        Me.txtGrpMoshtari2 = New Component_Library.PopupComboBox
        Me.txtGrpMoshtariName2 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.rdbKhrid = New System.Windows.Forms.RadioButton
        Me.rdbForosh = New System.Windows.Forms.RadioButton
        Me.GroupBox2.SuspendLayout()
        Me.grpGoroh.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtMarkzName
        '
        Me.txtMarkzName.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMarkzName.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtMarkzName.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtMarkzName.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.txtMarkzName.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.txtMarkzName.Location = New System.Drawing.Point(8, 17)
        Me.txtMarkzName.Name = "txtMarkzName"
        Me.txtMarkzName.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtMarkzName.Size = New System.Drawing.Size(164, 19)
        Me.txtMarkzName.TabIndex = 65
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.btnCancel.Location = New System.Drawing.Point(465, 242)
        Me.btnCancel.MaskType = Component_Library.MaskButton.Type.Exit
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnCancel.SchemeColor = Component_Library.MaskButton.Scheme.Green
        Me.btnCancel.Size = New System.Drawing.Size(77, 21)
        Me.btnCancel.TabIndex = 63
        Me.btnCancel.Text = "انصراف"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.txtDateFrom)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.txtDateTo)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.ForeColor = System.Drawing.Color.ForestGreen
        Me.GroupBox2.Location = New System.Drawing.Point(8, 5)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(147, 90)
        Me.GroupBox2.TabIndex = 4
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "محدوده تاريخ"
        '
        'txtDateFrom
        '
        Me.txtDateFrom.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDateFrom.FlatComboStyle = Component_Library.PopupComboBox.styles.ComboStyle
        Me.txtDateFrom.Location = New System.Drawing.Point(16, 27)
        Me.txtDateFrom.MaskType = Component_Library.MaskTextBox.Type.LongDate
        Me.txtDateFrom.MaxLength = 6
        Me.txtDateFrom.MoveWithEnter = False
        Me.txtDateFrom.Name = "txtDateFrom"
        Me.txtDateFrom.ReadOnly = False
        Me.txtDateFrom.Size = New System.Drawing.Size(80, 23)
        Me.txtDateFrom.TabIndex = 0
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(101, 31)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(42, 13)
        Me.Label4.TabIndex = 18
        Me.Label4.Text = "از تاريخ:"
        '
        'txtDateTo
        '
        Me.txtDateTo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDateTo.FlatComboStyle = Component_Library.PopupComboBox.styles.ComboStyle
        Me.txtDateTo.Location = New System.Drawing.Point(18, 55)
        Me.txtDateTo.MaskType = Component_Library.MaskTextBox.Type.LongDate
        Me.txtDateTo.MaxLength = 6
        Me.txtDateTo.MoveWithEnter = False
        Me.txtDateTo.Name = "txtDateTo"
        Me.txtDateTo.ReadOnly = False
        Me.txtDateTo.Size = New System.Drawing.Size(80, 23)
        Me.txtDateTo.TabIndex = 1
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(101, 59)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(41, 13)
        Me.Label5.TabIndex = 19
        Me.Label5.Text = "تا تاريخ:"
        '
        'btnReport
        '
        Me.btnReport.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnReport.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnReport.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.btnReport.Location = New System.Drawing.Point(547, 242)
        Me.btnReport.MaskType = Component_Library.MaskButton.Type.Screen
        Me.btnReport.Name = "btnReport"
        Me.btnReport.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnReport.SchemeColor = Component_Library.MaskButton.Scheme.Green
        Me.btnReport.Size = New System.Drawing.Size(78, 21)
        Me.btnReport.TabIndex = 62
        Me.btnReport.Text = "گزارش"
        Me.btnReport.UseVisualStyleBackColor = False
        '
        'txtMarkz
        '
        Me.txtMarkz.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMarkz.FlatComboStyle = Component_Library.PopupComboBox.styles.ComboStyle
        Me.txtMarkz.Location = New System.Drawing.Point(178, 15)
        Me.txtMarkz.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtMarkz.MaxLength = 2
        Me.txtMarkz.MoveWithEnter = False
        Me.txtMarkz.Name = "txtMarkz"
        Me.txtMarkz.ReadOnly = False
        Me.txtMarkz.Size = New System.Drawing.Size(60, 23)
        Me.txtMarkz.TabIndex = 0
        '
        'grpGoroh
        '
        Me.grpGoroh.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpGoroh.Controls.Add(Me.txtAnbarName)
        Me.grpGoroh.Controls.Add(Me.txtAnbar)
        Me.grpGoroh.Controls.Add(Me.Label1)
        Me.grpGoroh.ForeColor = System.Drawing.Color.ForestGreen
        Me.grpGoroh.Location = New System.Drawing.Point(329, 5)
        Me.grpGoroh.Name = "grpGoroh"
        Me.grpGoroh.Size = New System.Drawing.Size(296, 42)
        Me.grpGoroh.TabIndex = 0
        Me.grpGoroh.TabStop = False
        Me.grpGoroh.Text = "نام انبار"
        '
        'txtAnbarName
        '
        Me.txtAnbarName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAnbarName.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtAnbarName.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtAnbarName.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.txtAnbarName.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.txtAnbarName.Location = New System.Drawing.Point(8, 17)
        Me.txtAnbarName.Name = "txtAnbarName"
        Me.txtAnbarName.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtAnbarName.Size = New System.Drawing.Size(164, 19)
        Me.txtAnbarName.TabIndex = 63
        '
        'txtAnbar
        '
        Me.txtAnbar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAnbar.FlatComboStyle = Component_Library.PopupComboBox.styles.ComboStyle
        Me.txtAnbar.ForeColor = System.Drawing.Color.DarkSeaGreen
        Me.txtAnbar.Location = New System.Drawing.Point(178, 15)
        Me.txtAnbar.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtAnbar.MaxLength = 3
        Me.txtAnbar.MoveWithEnter = False
        Me.txtAnbar.Name = "txtAnbar"
        Me.txtAnbar.ReadOnly = False
        Me.txtAnbar.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtAnbar.Size = New System.Drawing.Size(60, 23)
        Me.txtAnbar.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(241, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(42, 13)
        Me.Label1.TabIndex = 60
        Me.Label1.Text = "کد انبار:"
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(241, 18)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(32, 13)
        Me.Label3.TabIndex = 64
        Me.Label3.Text = "مرکز:"
        '
        'GroupBox3
        '
        Me.GroupBox3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.Controls.Add(Me.txtMarkzName)
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Controls.Add(Me.txtMarkz)
        Me.GroupBox3.ForeColor = System.Drawing.Color.ForestGreen
        Me.GroupBox3.Location = New System.Drawing.Point(329, 53)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(296, 42)
        Me.GroupBox3.TabIndex = 1
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "نام مرکز"
        '
        'GroupBox4
        '
        Me.GroupBox4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox4.Controls.Add(Me.rdbgroup)
        Me.GroupBox4.Controls.Add(Me.rdbKala)
        Me.GroupBox4.Controls.Add(Me.rdbAshkhas)
        Me.GroupBox4.ForeColor = System.Drawing.Color.ForestGreen
        Me.GroupBox4.Location = New System.Drawing.Point(159, 5)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(82, 90)
        Me.GroupBox4.TabIndex = 3
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "بر اساس"
        '
        'rdbgroup
        '
        Me.rdbgroup.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rdbgroup.AutoSize = True
        Me.rdbgroup.Checked = True
        Me.rdbgroup.ForeColor = System.Drawing.Color.Black
        Me.rdbgroup.Location = New System.Drawing.Point(7, 19)
        Me.rdbgroup.Name = "rdbgroup"
        Me.rdbgroup.Size = New System.Drawing.Size(63, 17)
        Me.rdbgroup.TabIndex = 2
        Me.rdbgroup.TabStop = True
        Me.rdbgroup.Text = "گروه کالا"
        Me.rdbgroup.UseVisualStyleBackColor = True
        '
        'rdbKala
        '
        Me.rdbKala.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rdbKala.AutoSize = True
        Me.rdbKala.ForeColor = System.Drawing.Color.Black
        Me.rdbKala.Location = New System.Drawing.Point(30, 39)
        Me.rdbKala.Name = "rdbKala"
        Me.rdbKala.Size = New System.Drawing.Size(40, 17)
        Me.rdbKala.TabIndex = 0
        Me.rdbKala.Text = "کالا"
        Me.rdbKala.UseVisualStyleBackColor = True
        '
        'rdbAshkhas
        '
        Me.rdbAshkhas.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rdbAshkhas.AutoSize = True
        Me.rdbAshkhas.ForeColor = System.Drawing.Color.Black
        Me.rdbAshkhas.Location = New System.Drawing.Point(8, 60)
        Me.rdbAshkhas.Name = "rdbAshkhas"
        Me.rdbAshkhas.Size = New System.Drawing.Size(62, 17)
        Me.rdbAshkhas.TabIndex = 1
        Me.rdbAshkhas.Text = "اشخاص"
        Me.rdbAshkhas.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.txtKalaName1)
        Me.GroupBox1.Controls.Add(Me.txtKala1)
        Me.GroupBox1.Controls.Add(Me.txtKala2)
        Me.GroupBox1.Controls.Add(Me.txtKalaName2)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.txtGrpKalaName1)
        Me.GroupBox1.Controls.Add(Me.txtGrpKala1)
        Me.GroupBox1.Controls.Add(Me.txtGrpKala2)
        Me.GroupBox1.Controls.Add(Me.txtGrpKalaName2)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.ForeColor = System.Drawing.Color.ForestGreen
        Me.GroupBox1.Location = New System.Drawing.Point(329, 101)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(296, 129)
        Me.GroupBox1.TabIndex = 5
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "اطلاعات کالا"
        '
        'txtKalaName1
        '
        Me.txtKalaName1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtKalaName1.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtKalaName1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtKalaName1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.txtKalaName1.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.txtKalaName1.Location = New System.Drawing.Point(8, 76)
        Me.txtKalaName1.Name = "txtKalaName1"
        Me.txtKalaName1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtKalaName1.Size = New System.Drawing.Size(164, 19)
        Me.txtKalaName1.TabIndex = 69
        '
        'txtKala1
        '
        Me.txtKala1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtKala1.FlatComboStyle = Component_Library.PopupComboBox.styles.ComboStyle
        Me.txtKala1.ForeColor = System.Drawing.Color.DarkSeaGreen
        Me.txtKala1.Location = New System.Drawing.Point(178, 75)
        Me.txtKala1.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtKala1.MaxLength = 6
        Me.txtKala1.MoveWithEnter = False
        Me.txtKala1.Name = "txtKala1"
        Me.txtKala1.ReadOnly = False
        Me.txtKala1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtKala1.Size = New System.Drawing.Size(60, 23)
        Me.txtKala1.TabIndex = 2
        '
        'txtKala2
        '
        Me.txtKala2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtKala2.FlatComboStyle = Component_Library.PopupComboBox.styles.ComboStyle
        Me.txtKala2.ForeColor = System.Drawing.Color.DarkSeaGreen
        Me.txtKala2.Location = New System.Drawing.Point(178, 99)
        Me.txtKala2.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtKala2.MaxLength = 6
        Me.txtKala2.MoveWithEnter = False
        Me.txtKala2.Name = "txtKala2"
        Me.txtKala2.ReadOnly = False
        Me.txtKala2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtKala2.Size = New System.Drawing.Size(60, 23)
        Me.txtKala2.TabIndex = 3
        '
        'txtKalaName2
        '
        Me.txtKalaName2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtKalaName2.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtKalaName2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtKalaName2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.txtKalaName2.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.txtKalaName2.Location = New System.Drawing.Point(8, 101)
        Me.txtKalaName2.Name = "txtKalaName2"
        Me.txtKalaName2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtKalaName2.Size = New System.Drawing.Size(164, 17)
        Me.txtKalaName2.TabIndex = 68
        '
        'Label10
        '
        Me.Label10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label10.AutoSize = True
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(241, 78)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(36, 13)
        Me.Label10.TabIndex = 66
        Me.Label10.Text = "از کالا:"
        '
        'Label11
        '
        Me.Label11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label11.AutoSize = True
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(241, 102)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(35, 13)
        Me.Label11.TabIndex = 67
        Me.Label11.Text = "تا کالا:"
        '
        'txtGrpKalaName1
        '
        Me.txtGrpKalaName1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtGrpKalaName1.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtGrpKalaName1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtGrpKalaName1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.txtGrpKalaName1.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.txtGrpKalaName1.Location = New System.Drawing.Point(8, 22)
        Me.txtGrpKalaName1.Name = "txtGrpKalaName1"
        Me.txtGrpKalaName1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtGrpKalaName1.Size = New System.Drawing.Size(164, 19)
        Me.txtGrpKalaName1.TabIndex = 63
        '
        'txtGrpKala1
        '
        Me.txtGrpKala1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtGrpKala1.FlatComboStyle = Component_Library.PopupComboBox.styles.ComboStyle
        Me.txtGrpKala1.ForeColor = System.Drawing.Color.DarkSeaGreen
        Me.txtGrpKala1.Location = New System.Drawing.Point(178, 20)
        Me.txtGrpKala1.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtGrpKala1.MaxLength = 3
        Me.txtGrpKala1.MoveWithEnter = False
        Me.txtGrpKala1.Name = "txtGrpKala1"
        Me.txtGrpKala1.ReadOnly = False
        Me.txtGrpKala1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtGrpKala1.Size = New System.Drawing.Size(60, 23)
        Me.txtGrpKala1.TabIndex = 0
        '
        'txtGrpKala2
        '
        Me.txtGrpKala2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtGrpKala2.FlatComboStyle = Component_Library.PopupComboBox.styles.ComboStyle
        Me.txtGrpKala2.ForeColor = System.Drawing.Color.DarkSeaGreen
        Me.txtGrpKala2.Location = New System.Drawing.Point(178, 45)
        Me.txtGrpKala2.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtGrpKala2.MaxLength = 3
        Me.txtGrpKala2.MoveWithEnter = False
        Me.txtGrpKala2.Name = "txtGrpKala2"
        Me.txtGrpKala2.ReadOnly = False
        Me.txtGrpKala2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtGrpKala2.Size = New System.Drawing.Size(60, 23)
        Me.txtGrpKala2.TabIndex = 1
        '
        'txtGrpKalaName2
        '
        Me.txtGrpKalaName2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtGrpKalaName2.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtGrpKalaName2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtGrpKalaName2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.txtGrpKalaName2.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.txtGrpKalaName2.Location = New System.Drawing.Point(8, 46)
        Me.txtGrpKalaName2.Name = "txtGrpKalaName2"
        Me.txtGrpKalaName2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtGrpKalaName2.Size = New System.Drawing.Size(164, 19)
        Me.txtGrpKalaName2.TabIndex = 62
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(241, 24)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(41, 13)
        Me.Label6.TabIndex = 60
        Me.Label6.Text = "از گروه:"
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(241, 48)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(40, 13)
        Me.Label7.TabIndex = 61
        Me.Label7.Text = "تا گروه:"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.txtvizitor)
        Me.GroupBox5.Controls.Add(Me.txtVizitorName)
        Me.GroupBox5.Controls.Add(Me.Label8)
        Me.GroupBox5.Controls.Add(Me.txtMoshtariName1)
        Me.GroupBox5.Controls.Add(Me.txtMoshtari1)
        Me.GroupBox5.Controls.Add(Me.txtMoshtari2)
        Me.GroupBox5.Controls.Add(Me.txtMoshtariName2)
        Me.GroupBox5.Controls.Add(Me.Label12)
        Me.GroupBox5.Controls.Add(Me.Label13)
        Me.GroupBox5.Controls.Add(Me.txtGrpMoshtariName1)
        Me.GroupBox5.Controls.Add(Me.txtGrpMoshtari1)
        Me.GroupBox5.Controls.Add(Me.txtGrpMoshtari2)
        Me.GroupBox5.Controls.Add(Me.txtGrpMoshtariName2)
        Me.GroupBox5.Controls.Add(Me.Label16)
        Me.GroupBox5.Controls.Add(Me.Label17)
        Me.GroupBox5.ForeColor = System.Drawing.Color.ForestGreen
        Me.GroupBox5.Location = New System.Drawing.Point(8, 101)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(314, 164)
        Me.GroupBox5.TabIndex = 6
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "اطلاعات اشخاص"
        '
        'txtvizitor
        '
        Me.txtvizitor.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtvizitor.FlatComboStyle = Component_Library.PopupComboBox.styles.ComboStyle
        Me.txtvizitor.ForeColor = System.Drawing.Color.DarkSeaGreen
        Me.txtvizitor.Location = New System.Drawing.Point(198, 136)
        Me.txtvizitor.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtvizitor.MaxLength = 6
        Me.txtvizitor.MoveWithEnter = False
        Me.txtvizitor.Name = "txtvizitor"
        Me.txtvizitor.ReadOnly = False
        Me.txtvizitor.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtvizitor.Size = New System.Drawing.Size(60, 23)
        Me.txtvizitor.TabIndex = 70
        '
        'txtVizitorName
        '
        Me.txtVizitorName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtVizitorName.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtVizitorName.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtVizitorName.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.txtVizitorName.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.txtVizitorName.Location = New System.Drawing.Point(8, 137)
        Me.txtVizitorName.Name = "txtVizitorName"
        Me.txtVizitorName.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtVizitorName.Size = New System.Drawing.Size(184, 18)
        Me.txtVizitorName.TabIndex = 72
        '
        'Label8
        '
        Me.Label8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.AutoSize = True
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(261, 139)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(40, 13)
        Me.Label8.TabIndex = 71
        Me.Label8.Text = "ویزیتور:"
        '
        'txtMoshtariName1
        '
        Me.txtMoshtariName1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMoshtariName1.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtMoshtariName1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtMoshtariName1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.txtMoshtariName1.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.txtMoshtariName1.Location = New System.Drawing.Point(8, 76)
        Me.txtMoshtariName1.Name = "txtMoshtariName1"
        Me.txtMoshtariName1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtMoshtariName1.Size = New System.Drawing.Size(184, 19)
        Me.txtMoshtariName1.TabIndex = 69
        '
        'txtMoshtari1
        '
        Me.txtMoshtari1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMoshtari1.FlatComboStyle = Component_Library.PopupComboBox.styles.ComboStyle
        Me.txtMoshtari1.ForeColor = System.Drawing.Color.DarkSeaGreen
        Me.txtMoshtari1.Location = New System.Drawing.Point(196, 75)
        Me.txtMoshtari1.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtMoshtari1.MaxLength = 6
        Me.txtMoshtari1.MoveWithEnter = False
        Me.txtMoshtari1.Name = "txtMoshtari1"
        Me.txtMoshtari1.ReadOnly = False
        Me.txtMoshtari1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtMoshtari1.Size = New System.Drawing.Size(62, 23)
        Me.txtMoshtari1.TabIndex = 2
        '
        'txtMoshtari2
        '
        Me.txtMoshtari2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMoshtari2.FlatComboStyle = Component_Library.PopupComboBox.styles.ComboStyle
        Me.txtMoshtari2.ForeColor = System.Drawing.Color.DarkSeaGreen
        Me.txtMoshtari2.Location = New System.Drawing.Point(196, 99)
        Me.txtMoshtari2.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtMoshtari2.MaxLength = 6
        Me.txtMoshtari2.MoveWithEnter = False
        Me.txtMoshtari2.Name = "txtMoshtari2"
        Me.txtMoshtari2.ReadOnly = False
        Me.txtMoshtari2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtMoshtari2.Size = New System.Drawing.Size(62, 23)
        Me.txtMoshtari2.TabIndex = 3
        '
        'txtMoshtariName2
        '
        Me.txtMoshtariName2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMoshtariName2.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtMoshtariName2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtMoshtariName2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.txtMoshtariName2.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.txtMoshtariName2.Location = New System.Drawing.Point(8, 101)
        Me.txtMoshtariName2.Name = "txtMoshtariName2"
        Me.txtMoshtariName2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtMoshtariName2.Size = New System.Drawing.Size(184, 17)
        Me.txtMoshtariName2.TabIndex = 68
        '
        'Label12
        '
        Me.Label12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label12.AutoSize = True
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(260, 78)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(52, 13)
        Me.Label12.TabIndex = 66
        Me.Label12.Text = "از شخص:"
        '
        'Label13
        '
        Me.Label13.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label13.AutoSize = True
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(260, 102)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(51, 13)
        Me.Label13.TabIndex = 67
        Me.Label13.Text = "تا شخص:"
        '
        'txtGrpMoshtariName1
        '
        Me.txtGrpMoshtariName1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtGrpMoshtariName1.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtGrpMoshtariName1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtGrpMoshtariName1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.txtGrpMoshtariName1.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.txtGrpMoshtariName1.Location = New System.Drawing.Point(8, 22)
        Me.txtGrpMoshtariName1.Name = "txtGrpMoshtariName1"
        Me.txtGrpMoshtariName1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtGrpMoshtariName1.Size = New System.Drawing.Size(184, 19)
        Me.txtGrpMoshtariName1.TabIndex = 63
        '
        'txtGrpMoshtari1
        '
        Me.txtGrpMoshtari1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtGrpMoshtari1.FlatComboStyle = Component_Library.PopupComboBox.styles.ComboStyle
        Me.txtGrpMoshtari1.ForeColor = System.Drawing.Color.DarkSeaGreen
        Me.txtGrpMoshtari1.Location = New System.Drawing.Point(196, 20)
        Me.txtGrpMoshtari1.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtGrpMoshtari1.MaxLength = 3
        Me.txtGrpMoshtari1.MoveWithEnter = False
        Me.txtGrpMoshtari1.Name = "txtGrpMoshtari1"
        Me.txtGrpMoshtari1.ReadOnly = False
        Me.txtGrpMoshtari1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtGrpMoshtari1.Size = New System.Drawing.Size(62, 23)
        Me.txtGrpMoshtari1.TabIndex = 0
        '
        'txtGrpMoshtari2
        '
        Me.txtGrpMoshtari2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtGrpMoshtari2.FlatComboStyle = Component_Library.PopupComboBox.styles.ComboStyle
        Me.txtGrpMoshtari2.ForeColor = System.Drawing.Color.DarkSeaGreen
        Me.txtGrpMoshtari2.Location = New System.Drawing.Point(196, 45)
        Me.txtGrpMoshtari2.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtGrpMoshtari2.MaxLength = 3
        Me.txtGrpMoshtari2.MoveWithEnter = False
        Me.txtGrpMoshtari2.Name = "txtGrpMoshtari2"
        Me.txtGrpMoshtari2.ReadOnly = False
        Me.txtGrpMoshtari2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtGrpMoshtari2.Size = New System.Drawing.Size(62, 23)
        Me.txtGrpMoshtari2.TabIndex = 1
        '
        'txtGrpMoshtariName2
        '
        Me.txtGrpMoshtariName2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtGrpMoshtariName2.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtGrpMoshtariName2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtGrpMoshtariName2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.txtGrpMoshtariName2.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.txtGrpMoshtariName2.Location = New System.Drawing.Point(8, 46)
        Me.txtGrpMoshtariName2.Name = "txtGrpMoshtariName2"
        Me.txtGrpMoshtariName2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtGrpMoshtariName2.Size = New System.Drawing.Size(184, 19)
        Me.txtGrpMoshtariName2.TabIndex = 62
        '
        'Label16
        '
        Me.Label16.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label16.AutoSize = True
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(260, 24)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(41, 13)
        Me.Label16.TabIndex = 60
        Me.Label16.Text = "از گروه:"
        '
        'Label17
        '
        Me.Label17.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label17.AutoSize = True
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(260, 48)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(40, 13)
        Me.Label17.TabIndex = 61
        Me.Label17.Text = "تا گروه:"
        '
        'GroupBox6
        '
        Me.GroupBox6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox6.Controls.Add(Me.rdbKhrid)
        Me.GroupBox6.Controls.Add(Me.rdbForosh)
        Me.GroupBox6.ForeColor = System.Drawing.Color.ForestGreen
        Me.GroupBox6.Location = New System.Drawing.Point(245, 5)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(77, 90)
        Me.GroupBox6.TabIndex = 2
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "گزارش"
        '
        'rdbKhrid
        '
        Me.rdbKhrid.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rdbKhrid.AutoSize = True
        Me.rdbKhrid.Checked = True
        Me.rdbKhrid.ForeColor = System.Drawing.Color.Black
        Me.rdbKhrid.Location = New System.Drawing.Point(19, 31)
        Me.rdbKhrid.Name = "rdbKhrid"
        Me.rdbKhrid.Size = New System.Drawing.Size(46, 17)
        Me.rdbKhrid.TabIndex = 0
        Me.rdbKhrid.TabStop = True
        Me.rdbKhrid.Text = "خرید"
        Me.rdbKhrid.UseVisualStyleBackColor = True
        '
        'rdbForosh
        '
        Me.rdbForosh.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rdbForosh.AutoSize = True
        Me.rdbForosh.ForeColor = System.Drawing.Color.Black
        Me.rdbForosh.Location = New System.Drawing.Point(12, 57)
        Me.rdbForosh.Name = "rdbForosh"
        Me.rdbForosh.Size = New System.Drawing.Size(53, 17)
        Me.rdbForosh.TabIndex = 1
        Me.rdbForosh.TabStop = True
        Me.rdbForosh.Text = "فروش"
        Me.rdbForosh.UseVisualStyleBackColor = True
        '
        'rptfrmStrForosh
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 14)
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(635, 277)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.grpGoroh)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.btnReport)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "xFont", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Font = My.MySettings.Default.xFont
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "rptfrmStrForosh"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "گزارش خرید و فروش"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.grpGoroh.ResumeLayout(False)
        Me.grpGoroh.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents txtMarkzName As System.Windows.Forms.Label
    Friend WithEvents btnCancel As Component_Library.MaskButton
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents btnReport As Component_Library.MaskButton
    Friend WithEvents txtMarkz As Component_Library.PopupComboBox
    Friend WithEvents grpGoroh As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtDateFrom As Component_Library.PopupComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtDateTo As Component_Library.PopupComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtAnbarName As System.Windows.Forms.Label
    Friend WithEvents txtAnbar As Component_Library.PopupComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents rdbKala As System.Windows.Forms.RadioButton
    Friend WithEvents rdbAshkhas As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtKalaName1 As System.Windows.Forms.Label
    Friend WithEvents txtKala1 As Component_Library.PopupComboBox
    Friend WithEvents txtKala2 As Component_Library.PopupComboBox
    Friend WithEvents txtKalaName2 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtGrpKalaName1 As System.Windows.Forms.Label
    Friend WithEvents txtGrpKala1 As Component_Library.PopupComboBox
    Friend WithEvents txtGrpKala2 As Component_Library.PopupComboBox
    Friend WithEvents txtGrpKalaName2 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents txtMoshtariName1 As System.Windows.Forms.Label
    Friend WithEvents txtMoshtari1 As Component_Library.PopupComboBox
    Friend WithEvents txtMoshtari2 As Component_Library.PopupComboBox
    Friend WithEvents txtMoshtariName2 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtGrpMoshtariName1 As System.Windows.Forms.Label
    Friend WithEvents txtGrpMoshtari1 As Component_Library.PopupComboBox
    Friend WithEvents txtGrpMoshtari2 As Component_Library.PopupComboBox
    Friend WithEvents txtGrpMoshtariName2 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents rdbKhrid As System.Windows.Forms.RadioButton
    Friend WithEvents rdbForosh As System.Windows.Forms.RadioButton
    Friend WithEvents txtvizitor As Component_Library.PopupComboBox
    Friend WithEvents txtVizitorName As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents rdbgroup As System.Windows.Forms.RadioButton
End Class
