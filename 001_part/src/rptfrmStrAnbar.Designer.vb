<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptfrmStrAnbar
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
        Me.components = New System.ComponentModel.Container()
        Me.grpGoroh = New System.Windows.Forms.GroupBox
        Me.txtDateFrom = New Component_Library.PopupComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtDateTo = New Component_Library.PopupComboBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.cmbAnbar = New Component_Library.PopupComboBox
        Me.btnCancel = New Component_Library.MaskButton
        Me.btnReport = New Component_Library.MaskButton
        Me.Label2 = New System.Windows.Forms.Label
        Me.cmbMarkaz = New Component_Library.PopupComboBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.cmbPrsn = New Component_Library.PopupComboBox
        Me.cmbKindSanad = New Component_Library.CustomComboBox
        Me.txtMarkaz = New System.Windows.Forms.Label
        Me.txtAnbar = New System.Windows.Forms.Label
        Me.txtPrsn = New System.Windows.Forms.Label
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.Label7 = New System.Windows.Forms.Label
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.txt_from_F_Faktor = New Component_Library.MaskTextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.RadioButton3 = New System.Windows.Forms.RadioButton
        Me.RadioButton4 = New System.Windows.Forms.RadioButton
        Me.Label3 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.rbAll = New System.Windows.Forms.RadioButton
        Me.rbBSanad = New System.Windows.Forms.RadioButton
        Me.rbAvazrez = New System.Windows.Forms.RadioButton
        Me.rbKosorat = New System.Windows.Forms.RadioButton
        Me.rbEzafat = New System.Windows.Forms.RadioButton
        Me.rbPSanad = New System.Windows.Forms.RadioButton
        Me.grpGoroh.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpGoroh
        '
        Me.grpGoroh.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpGoroh.Controls.Add(Me.txtDateFrom)
        Me.grpGoroh.Controls.Add(Me.Label1)
        Me.grpGoroh.Controls.Add(Me.txtDateTo)
        Me.grpGoroh.Controls.Add(Me.Label4)
        Me.grpGoroh.ForeColor = System.Drawing.Color.DarkGreen
        Me.grpGoroh.Location = New System.Drawing.Point(227, 134)
        Me.grpGoroh.Name = "grpGoroh"
        Me.grpGoroh.Size = New System.Drawing.Size(237, 76)
        Me.grpGoroh.TabIndex = 2
        Me.grpGoroh.TabStop = False
        Me.grpGoroh.Text = "محدوده تاريخ"
        '
        'txtDateFrom
        '
        Me.txtDateFrom.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDateFrom.FlatComboStyle = Component_Library.PopupComboBox.styles.Normal
        Me.txtDateFrom.Location = New System.Drawing.Point(58, 18)
        Me.txtDateFrom.MaskType = Component_Library.MaskTextBox.Type.LongDate
        Me.txtDateFrom.MaxLength = 6
        Me.txtDateFrom.MoveWithEnter = False
        Me.txtDateFrom.Name = "txtDateFrom"
        Me.txtDateFrom.ReadOnly = False
        Me.txtDateFrom.Size = New System.Drawing.Size(80, 23)
        Me.txtDateFrom.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(143, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(42, 13)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = "از تاريخ:"
        '
        'txtDateTo
        '
        Me.txtDateTo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDateTo.FlatComboStyle = Component_Library.PopupComboBox.styles.Normal
        Me.txtDateTo.Location = New System.Drawing.Point(58, 44)
        Me.txtDateTo.MaskType = Component_Library.MaskTextBox.Type.LongDate
        Me.txtDateTo.MaxLength = 6
        Me.txtDateTo.MoveWithEnter = False
        Me.txtDateTo.Name = "txtDateTo"
        Me.txtDateTo.ReadOnly = False
        Me.txtDateTo.Size = New System.Drawing.Size(80, 23)
        Me.txtDateTo.TabIndex = 1
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(143, 48)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(41, 13)
        Me.Label4.TabIndex = 15
        Me.Label4.Text = "تا تاريخ:"
        '
        'cmbAnbar
        '
        Me.cmbAnbar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbAnbar.FlatComboStyle = Component_Library.PopupComboBox.styles.Normal
        Me.cmbAnbar.Location = New System.Drawing.Point(147, 14)
        Me.cmbAnbar.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.cmbAnbar.MaxLength = 2
        Me.cmbAnbar.MoveWithEnter = False
        Me.cmbAnbar.Name = "cmbAnbar"
        Me.cmbAnbar.ReadOnly = False
        Me.cmbAnbar.Size = New System.Drawing.Size(47, 23)
        Me.cmbAnbar.TabIndex = 1
        Me.cmbAnbar.Tag = "0"
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.btnCancel.Location = New System.Drawing.Point(314, 233)
        Me.btnCancel.MaskType = Component_Library.MaskButton.Type.Cancel
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnCancel.SchemeColor = Component_Library.MaskButton.Scheme.Green
        Me.btnCancel.Size = New System.Drawing.Size(68, 23)
        Me.btnCancel.TabIndex = 7
        Me.btnCancel.Text = "انصراف"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'btnReport
        '
        Me.btnReport.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnReport.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnReport.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.btnReport.Location = New System.Drawing.Point(387, 233)
        Me.btnReport.MaskType = Component_Library.MaskButton.Type.Report
        Me.btnReport.Name = "btnReport"
        Me.btnReport.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnReport.SchemeColor = Component_Library.MaskButton.Scheme.Green
        Me.btnReport.Size = New System.Drawing.Size(68, 23)
        Me.btnReport.TabIndex = 6
        Me.btnReport.Text = "گزارش"
        Me.btnReport.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(199, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(28, 13)
        Me.Label2.TabIndex = 15
        Me.Label2.Text = "انبار:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'cmbMarkaz
        '
        Me.cmbMarkaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbMarkaz.FlatComboStyle = Component_Library.PopupComboBox.styles.Normal
        Me.cmbMarkaz.Location = New System.Drawing.Point(146, 14)
        Me.cmbMarkaz.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.cmbMarkaz.MaxLength = 2
        Me.cmbMarkaz.MoveWithEnter = False
        Me.cmbMarkaz.Name = "cmbMarkaz"
        Me.cmbMarkaz.ReadOnly = False
        Me.cmbMarkaz.Size = New System.Drawing.Size(50, 23)
        Me.cmbMarkaz.TabIndex = 0
        Me.cmbMarkaz.Tag = "0"
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(199, 18)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(32, 13)
        Me.Label5.TabIndex = 17
        Me.Label5.Text = "مركز:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(142, 15)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(70, 13)
        Me.Label6.TabIndex = 20
        Me.Label6.Text = "نوع سند انبار:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label8
        '
        Me.Label8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.AutoSize = True
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(159, 17)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(42, 13)
        Me.Label8.TabIndex = 24
        Me.Label8.Text = "شخص:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'cmbPrsn
        '
        Me.cmbPrsn.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbPrsn.FlatComboStyle = Component_Library.PopupComboBox.styles.Normal
        Me.cmbPrsn.Location = New System.Drawing.Point(111, 12)
        Me.cmbPrsn.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.cmbPrsn.MaxLength = 32767
        Me.cmbPrsn.MoveWithEnter = False
        Me.cmbPrsn.Name = "cmbPrsn"
        Me.cmbPrsn.ReadOnly = False
        Me.cmbPrsn.Size = New System.Drawing.Size(48, 23)
        Me.cmbPrsn.TabIndex = 4
        Me.cmbPrsn.Tag = "0"
        '
        'cmbKindSanad
        '
        Me.cmbKindSanad.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbKindSanad.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbKindSanad.FlatComboStyle = Component_Library.CustomComboBox.styles.Flat
        Me.cmbKindSanad.Items.AddRange(New Object() {"همه اسناد", "فاكتور خريد", "انتقال كالا(رسيده) ", "حواله تعديل اضافه انبار", "قبض برگشت مصرف كالا", "رسید تولید", "مرجوع فاكتور فروش", "رسید انبار", "فاكتور فروش", "انتقال كالا (ارسالي)", "حواله تعديل كسر انبار ", "حواله مصرف كالا", "مرجوع فاكتور خريد", "فروش امانی", "حواله انبار", "پيش فاكتور فروش", "سفارش خرید"})
        Me.cmbKindSanad.Location = New System.Drawing.Point(11, 13)
        Me.cmbKindSanad.Name = "cmbKindSanad"
        Me.cmbKindSanad.Size = New System.Drawing.Size(125, 21)
        Me.cmbKindSanad.TabIndex = 3
        '
        'txtMarkaz
        '
        Me.txtMarkaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMarkaz.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtMarkaz.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtMarkaz.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.txtMarkaz.ForeColor = System.Drawing.Color.Black
        Me.txtMarkaz.Location = New System.Drawing.Point(7, 17)
        Me.txtMarkaz.Name = "txtMarkaz"
        Me.txtMarkaz.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtMarkaz.Size = New System.Drawing.Size(133, 17)
        Me.txtMarkaz.TabIndex = 66
        '
        'txtAnbar
        '
        Me.txtAnbar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAnbar.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtAnbar.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtAnbar.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.txtAnbar.ForeColor = System.Drawing.Color.Black
        Me.txtAnbar.Location = New System.Drawing.Point(8, 15)
        Me.txtAnbar.Name = "txtAnbar"
        Me.txtAnbar.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtAnbar.Size = New System.Drawing.Size(133, 18)
        Me.txtAnbar.TabIndex = 65
        '
        'txtPrsn
        '
        Me.txtPrsn.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPrsn.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtPrsn.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtPrsn.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.txtPrsn.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.txtPrsn.Location = New System.Drawing.Point(3, 14)
        Me.txtPrsn.Name = "txtPrsn"
        Me.txtPrsn.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtPrsn.Size = New System.Drawing.Size(105, 18)
        Me.txtPrsn.TabIndex = 68
        '
        'GroupBox5
        '
        Me.GroupBox5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox5.Controls.Add(Me.txtPrsn)
        Me.GroupBox5.Controls.Add(Me.cmbPrsn)
        Me.GroupBox5.Controls.Add(Me.Label8)
        Me.GroupBox5.Location = New System.Drawing.Point(11, 40)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(208, 42)
        Me.GroupBox5.TabIndex = 4
        Me.GroupBox5.TabStop = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.txtAnbar)
        Me.GroupBox1.Controls.Add(Me.cmbAnbar)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Location = New System.Drawing.Point(227, 40)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(237, 42)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.txtMarkaz)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.cmbMarkaz)
        Me.GroupBox2.Location = New System.Drawing.Point(227, -1)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(237, 42)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        '
        'GroupBox4
        '
        Me.GroupBox4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox4.Controls.Add(Me.RadioButton2)
        Me.GroupBox4.Controls.Add(Me.RadioButton1)
        Me.GroupBox4.Controls.Add(Me.Label7)
        Me.GroupBox4.Location = New System.Drawing.Point(227, 88)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(237, 42)
        Me.GroupBox4.TabIndex = 21
        Me.GroupBox4.TabStop = False
        '
        'RadioButton2
        '
        Me.RadioButton2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(19, 15)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(51, 17)
        Me.RadioButton2.TabIndex = 16
        Me.RadioButton2.Text = "جزئی"
        Me.RadioButton2.UseVisualStyleBackColor = True
        Me.RadioButton2.Visible = False
        '
        'RadioButton1
        '
        Me.RadioButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Location = New System.Drawing.Point(96, 15)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(45, 17)
        Me.RadioButton1.TabIndex = 16
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "کلی"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(168, 17)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(59, 13)
        Me.Label7.TabIndex = 15
        Me.Label7.Text = "نوع نمایش:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'GroupBox6
        '
        Me.GroupBox6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox6.Controls.Add(Me.GroupBox7)
        Me.GroupBox6.Controls.Add(Me.RadioButton3)
        Me.GroupBox6.Controls.Add(Me.RadioButton4)
        Me.GroupBox6.Controls.Add(Me.Label3)
        Me.GroupBox6.Location = New System.Drawing.Point(11, 88)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(208, 122)
        Me.GroupBox6.TabIndex = 22
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Visible = False
        '
        'GroupBox7
        '
        Me.GroupBox7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox7.Controls.Add(Me.txt_from_F_Faktor)
        Me.GroupBox7.Controls.Add(Me.Label9)
        Me.GroupBox7.ForeColor = System.Drawing.Color.DarkGreen
        Me.GroupBox7.Location = New System.Drawing.Point(6, 38)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(196, 80)
        Me.GroupBox7.TabIndex = 19
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "محدوده شماره"
        '
        'txt_from_F_Faktor
        '
        Me.txt_from_F_Faktor.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txt_from_F_Faktor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_from_F_Faktor.FlatComboStyle = Component_Library.MaskTextBox.styles.Normal
        Me.txt_from_F_Faktor.Location = New System.Drawing.Point(43, 42)
        Me.txt_from_F_Faktor.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txt_from_F_Faktor.MaxFixLength = 0
        Me.txt_from_F_Faktor.MaxFloatLength = 0
        Me.txt_from_F_Faktor.MaxLength = 8
        Me.txt_from_F_Faktor.MaxValue = Nothing
        Me.txt_from_F_Faktor.MinValue = Nothing
        Me.txt_from_F_Faktor.MoveWithEnter = True
        Me.txt_from_F_Faktor.Name = "txt_from_F_Faktor"
        Me.txt_from_F_Faktor.Size = New System.Drawing.Size(79, 21)
        Me.txt_from_F_Faktor.TabIndex = 16
        '
        'Label9
        '
        Me.Label9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label9.AutoSize = True
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(128, 44)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(44, 13)
        Me.Label9.TabIndex = 11
        Me.Label9.Text = " شماره:"
        '
        'RadioButton3
        '
        Me.RadioButton3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Location = New System.Drawing.Point(4, 15)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(67, 17)
        Me.RadioButton3.TabIndex = 18
        Me.RadioButton3.Text = "استاندارد"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton4
        '
        Me.RadioButton4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.Checked = True
        Me.RadioButton4.Location = New System.Drawing.Point(76, 15)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(63, 17)
        Me.RadioButton4.TabIndex = 17
        Me.RadioButton4.TabStop = True
        Me.RadioButton4.Text = "معمولی"
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(149, 17)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(54, 13)
        Me.Label3.TabIndex = 15
        Me.Label3.Text = "چاپ سند:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'GroupBox3
        '
        Me.GroupBox3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.Controls.Add(Me.rbAll)
        Me.GroupBox3.Controls.Add(Me.rbBSanad)
        Me.GroupBox3.Controls.Add(Me.rbAvazrez)
        Me.GroupBox3.Controls.Add(Me.rbKosorat)
        Me.GroupBox3.Controls.Add(Me.rbEzafat)
        Me.GroupBox3.Controls.Add(Me.rbPSanad)
        Me.GroupBox3.Location = New System.Drawing.Point(11, 81)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(208, 129)
        Me.GroupBox3.TabIndex = 23
        Me.GroupBox3.TabStop = False
        '
        'rbAll
        '
        Me.rbAll.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rbAll.AutoSize = True
        Me.rbAll.Checked = True
        Me.rbAll.Location = New System.Drawing.Point(108, 109)
        Me.rbAll.Name = "rbAll"
        Me.rbAll.Size = New System.Drawing.Size(74, 17)
        Me.rbAll.TabIndex = 2
        Me.rbAll.TabStop = True
        Me.rbAll.Text = "تمام اسناد"
        Me.rbAll.UseVisualStyleBackColor = True
        '
        'rbBSanad
        '
        Me.rbBSanad.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rbBSanad.AutoSize = True
        Me.rbBSanad.Location = New System.Drawing.Point(65, 90)
        Me.rbBSanad.Name = "rbBSanad"
        Me.rbBSanad.Size = New System.Drawing.Size(117, 17)
        Me.rbBSanad.TabIndex = 1
        Me.rbBSanad.Text = "اسناد بدون پورسانت"
        Me.rbBSanad.UseVisualStyleBackColor = True
        '
        'rbAvazrez
        '
        Me.rbAvazrez.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rbAvazrez.AutoSize = True
        Me.rbAvazrez.Location = New System.Drawing.Point(30, 8)
        Me.rbAvazrez.Name = "rbAvazrez"
        Me.rbAvazrez.Size = New System.Drawing.Size(152, 17)
        Me.rbAvazrez.TabIndex = 0
        Me.rbAvazrez.Text = "اسناد عوارض و ارزش افزوده"
        Me.rbAvazrez.UseVisualStyleBackColor = True
        '
        'rbKosorat
        '
        Me.rbKosorat.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rbKosorat.AutoSize = True
        Me.rbKosorat.Location = New System.Drawing.Point(62, 29)
        Me.rbKosorat.Name = "rbKosorat"
        Me.rbKosorat.Size = New System.Drawing.Size(120, 17)
        Me.rbKosorat.TabIndex = 0
        Me.rbKosorat.Text = "اسناد دارای کسورات"
        Me.rbKosorat.UseVisualStyleBackColor = True
        '
        'rbEzafat
        '
        Me.rbEzafat.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rbEzafat.AutoSize = True
        Me.rbEzafat.Location = New System.Drawing.Point(68, 50)
        Me.rbEzafat.Name = "rbEzafat"
        Me.rbEzafat.Size = New System.Drawing.Size(114, 17)
        Me.rbEzafat.TabIndex = 0
        Me.rbEzafat.Text = "اسناد دارای اضافات"
        Me.rbEzafat.UseVisualStyleBackColor = True
        '
        'rbPSanad
        '
        Me.rbPSanad.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rbPSanad.AutoSize = True
        Me.rbPSanad.Location = New System.Drawing.Point(74, 70)
        Me.rbPSanad.Name = "rbPSanad"
        Me.rbPSanad.Size = New System.Drawing.Size(108, 17)
        Me.rbPSanad.TabIndex = 0
        Me.rbPSanad.Text = "اسناد پورسانت دار"
        Me.rbPSanad.UseVisualStyleBackColor = True
        '
        'rptfrmStrAnbar
        '
        Me.AcceptButton = Me.btnReport
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 14)
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(470, 264)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.cmbKindSanad)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnReport)
        Me.Controls.Add(Me.grpGoroh)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox6)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "xFont", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Font = My.MySettings.Default.xFont
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "rptfrmStrAnbar"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ليست اسناد انبار"
        Me.grpGoroh.ResumeLayout(False)
        Me.grpGoroh.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtMarkaz As System.Windows.Forms.Label
    Friend WithEvents txtAnbar As System.Windows.Forms.Label
    Friend WithEvents txtPrsn As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents grpGoroh As System.Windows.Forms.GroupBox
    Friend WithEvents btnCancel As Component_Library.MaskButton
    Friend WithEvents btnReport As Component_Library.MaskButton
    Friend WithEvents txtDateTo As Component_Library.PopupComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cmbAnbar As Component_Library.PopupComboBox
    Friend WithEvents txtDateFrom As Component_Library.PopupComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmbMarkaz As Component_Library.PopupComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents cmbPrsn As Component_Library.PopupComboBox
    Friend WithEvents cmbKindSanad As Component_Library.CustomComboBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents txt_from_F_Faktor As Component_Library.MaskTextBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents rbAll As System.Windows.Forms.RadioButton
    Friend WithEvents rbBSanad As System.Windows.Forms.RadioButton
    Friend WithEvents rbAvazrez As System.Windows.Forms.RadioButton
    Friend WithEvents rbKosorat As System.Windows.Forms.RadioButton
    Friend WithEvents rbEzafat As System.Windows.Forms.RadioButton
    Friend WithEvents rbPSanad As System.Windows.Forms.RadioButton
End Class
