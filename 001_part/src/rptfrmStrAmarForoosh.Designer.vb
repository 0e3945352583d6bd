<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptfrmStrAmarForoosh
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
        Me.grpGoroh = New System.Windows.Forms.GroupBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtDateFrom = New Component_Library.PopupComboBox
        Me.txtDateTo = New Component_Library.PopupComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.cmbAnbar = New Component_Library.PopupComboBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.txtTitleFromPrsn = New System.Windows.Forms.Label
        Me.txtFromPrsn = New Component_Library.PopupComboBox
        Me.txtToPrsn = New Component_Library.PopupComboBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.txtTitleToPrsn = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.btnCancel = New Component_Library.MaskButton
        Me.btnReport = New Component_Library.MaskButton
        Me.Label2 = New System.Windows.Forms.Label
        Me.cmbMarkaz = New Component_Library.PopupComboBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.txtTitleFromGrp = New System.Windows.Forms.Label
        Me.txtFromGrp = New Component_Library.PopupComboBox
        Me.txtToGrp = New Component_Library.PopupComboBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtTitleToGrp = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtMarkaz = New System.Windows.Forms.Label
        Me.txtAnbar = New System.Windows.Forms.Label
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.chkMarkaz = New System.Windows.Forms.CheckBox
        Me.chkMonth = New System.Windows.Forms.CheckBox
        Me.grpMonth = New System.Windows.Forms.GroupBox
        Me.rdbMiladi = New System.Windows.Forms.RadioButton
        Me.rdbGhamari = New System.Windows.Forms.RadioButton
        Me.rdbShamsi = New System.Windows.Forms.RadioButton
        Me.grpSort = New System.Windows.Forms.GroupBox
        Me.rdbName = New System.Windows.Forms.RadioButton
        Me.rdbSum = New System.Windows.Forms.RadioButton
        Me.rdbCode = New System.Windows.Forms.RadioButton
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.rdbKoli = New System.Windows.Forms.RadioButton
        Me.rdbAsli = New System.Windows.Forms.RadioButton
        Me.grpGoroh.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.grpMonth.SuspendLayout()
        Me.grpSort.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpGoroh
        '
        Me.grpGoroh.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpGoroh.Controls.Add(Me.Label4)
        Me.grpGoroh.Controls.Add(Me.txtDateFrom)
        Me.grpGoroh.Controls.Add(Me.txtDateTo)
        Me.grpGoroh.Controls.Add(Me.Label1)
        Me.grpGoroh.ForeColor = System.Drawing.Color.DarkGreen
        Me.grpGoroh.Location = New System.Drawing.Point(6, 7)
        Me.grpGoroh.Name = "grpGoroh"
        Me.grpGoroh.Size = New System.Drawing.Size(281, 53)
        Me.grpGoroh.TabIndex = 3
        Me.grpGoroh.TabStop = False
        Me.grpGoroh.Text = "محدوده تاريخ"
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(98, 25)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(17, 13)
        Me.Label4.TabIndex = 15
        Me.Label4.Text = "تا:"
        '
        'txtDateFrom
        '
        Me.txtDateFrom.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDateFrom.FlatComboStyle = Component_Library.PopupComboBox.styles.Flat
        Me.txtDateFrom.Location = New System.Drawing.Point(134, 21)
        Me.txtDateFrom.MaskType = Component_Library.MaskTextBox.Type.LongDate
        Me.txtDateFrom.MaxLength = 6
        Me.txtDateFrom.MoveWithEnter = False
        Me.txtDateFrom.Name = "txtDateFrom"
        Me.txtDateFrom.ReadOnly = False
        Me.txtDateFrom.Size = New System.Drawing.Size(80, 23)
        Me.txtDateFrom.TabIndex = 0
        '
        'txtDateTo
        '
        Me.txtDateTo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDateTo.FlatComboStyle = Component_Library.PopupComboBox.styles.Flat
        Me.txtDateTo.Location = New System.Drawing.Point(17, 21)
        Me.txtDateTo.MaskType = Component_Library.MaskTextBox.Type.LongDate
        Me.txtDateTo.MaxLength = 6
        Me.txtDateTo.MoveWithEnter = False
        Me.txtDateTo.Name = "txtDateTo"
        Me.txtDateTo.ReadOnly = False
        Me.txtDateTo.Size = New System.Drawing.Size(80, 23)
        Me.txtDateTo.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(214, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(42, 13)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = "از تاريخ:"
        '
        'cmbAnbar
        '
        Me.cmbAnbar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbAnbar.FlatComboStyle = Component_Library.PopupComboBox.styles.Flat
        Me.cmbAnbar.Location = New System.Drawing.Point(132, 17)
        Me.cmbAnbar.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.cmbAnbar.MaxLength = 2
        Me.cmbAnbar.MoveWithEnter = False
        Me.cmbAnbar.Name = "cmbAnbar"
        Me.cmbAnbar.ReadOnly = False
        Me.cmbAnbar.Size = New System.Drawing.Size(53, 23)
        Me.cmbAnbar.TabIndex = 2
        Me.cmbAnbar.Tag = "0"
        '
        'GroupBox4
        '
        Me.GroupBox4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox4.Controls.Add(Me.txtTitleFromPrsn)
        Me.GroupBox4.Controls.Add(Me.txtFromPrsn)
        Me.GroupBox4.Controls.Add(Me.txtToPrsn)
        Me.GroupBox4.Controls.Add(Me.Label8)
        Me.GroupBox4.Controls.Add(Me.txtTitleToPrsn)
        Me.GroupBox4.Controls.Add(Me.Label7)
        Me.GroupBox4.ForeColor = System.Drawing.Color.DarkGreen
        Me.GroupBox4.Location = New System.Drawing.Point(293, 90)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(241, 79)
        Me.GroupBox4.TabIndex = 1
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "گروه اشخاص"
        '
        'txtTitleFromPrsn
        '
        Me.txtTitleFromPrsn.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTitleFromPrsn.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtTitleFromPrsn.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtTitleFromPrsn.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.txtTitleFromPrsn.Location = New System.Drawing.Point(6, 25)
        Me.txtTitleFromPrsn.Name = "txtTitleFromPrsn"
        Me.txtTitleFromPrsn.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtTitleFromPrsn.Size = New System.Drawing.Size(123, 19)
        Me.txtTitleFromPrsn.TabIndex = 67
        '
        'txtFromPrsn
        '
        Me.txtFromPrsn.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtFromPrsn.FlatComboStyle = Component_Library.PopupComboBox.styles.Flat
        Me.txtFromPrsn.ForeColor = System.Drawing.Color.DarkSeaGreen
        Me.txtFromPrsn.Location = New System.Drawing.Point(132, 23)
        Me.txtFromPrsn.MaskType = Component_Library.MaskTextBox.Type.None
        Me.txtFromPrsn.MaxLength = 3
        Me.txtFromPrsn.MoveWithEnter = False
        Me.txtFromPrsn.Name = "txtFromPrsn"
        Me.txtFromPrsn.ReadOnly = False
        Me.txtFromPrsn.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtFromPrsn.Size = New System.Drawing.Size(53, 23)
        Me.txtFromPrsn.TabIndex = 0
        '
        'txtToPrsn
        '
        Me.txtToPrsn.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtToPrsn.FlatComboStyle = Component_Library.PopupComboBox.styles.Flat
        Me.txtToPrsn.ForeColor = System.Drawing.Color.DarkSeaGreen
        Me.txtToPrsn.Location = New System.Drawing.Point(132, 50)
        Me.txtToPrsn.MaskType = Component_Library.MaskTextBox.Type.None
        Me.txtToPrsn.MaxLength = 3
        Me.txtToPrsn.MoveWithEnter = False
        Me.txtToPrsn.Name = "txtToPrsn"
        Me.txtToPrsn.ReadOnly = False
        Me.txtToPrsn.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtToPrsn.Size = New System.Drawing.Size(53, 23)
        Me.txtToPrsn.TabIndex = 1
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(188, 28)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(41, 13)
        Me.Label8.TabIndex = 64
        Me.Label8.Text = "از گروه:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtTitleToPrsn
        '
        Me.txtTitleToPrsn.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTitleToPrsn.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtTitleToPrsn.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtTitleToPrsn.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.txtTitleToPrsn.Location = New System.Drawing.Point(6, 52)
        Me.txtTitleToPrsn.Name = "txtTitleToPrsn"
        Me.txtTitleToPrsn.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtTitleToPrsn.Size = New System.Drawing.Size(123, 19)
        Me.txtTitleToPrsn.TabIndex = 66
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(188, 55)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(40, 13)
        Me.Label7.TabIndex = 65
        Me.Label7.Text = "تا گروه:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.btnCancel.Location = New System.Drawing.Point(54, 255)
        Me.btnCancel.MaskType = Component_Library.MaskButton.Type.Exit
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnCancel.SchemeColor = Component_Library.MaskButton.Scheme.Violet
        Me.btnCancel.Size = New System.Drawing.Size(73, 22)
        Me.btnCancel.TabIndex = 9
        Me.btnCancel.Text = "انصراف"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'btnReport
        '
        Me.btnReport.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnReport.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnReport.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.btnReport.Location = New System.Drawing.Point(129, 255)
        Me.btnReport.MaskType = Component_Library.MaskButton.Type.Report
        Me.btnReport.Name = "btnReport"
        Me.btnReport.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnReport.SchemeColor = Component_Library.MaskButton.Scheme.Violet
        Me.btnReport.Size = New System.Drawing.Size(75, 22)
        Me.btnReport.TabIndex = 8
        Me.btnReport.Text = "گزارش"
        Me.btnReport.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(188, 20)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(28, 13)
        Me.Label2.TabIndex = 15
        Me.Label2.Text = "انبار:"
        '
        'cmbMarkaz
        '
        Me.cmbMarkaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbMarkaz.FlatComboStyle = Component_Library.PopupComboBox.styles.Flat
        Me.cmbMarkaz.Location = New System.Drawing.Point(132, 47)
        Me.cmbMarkaz.MaskType = Component_Library.MaskTextBox.Type.None
        Me.cmbMarkaz.MaxLength = 2
        Me.cmbMarkaz.MoveWithEnter = False
        Me.cmbMarkaz.Name = "cmbMarkaz"
        Me.cmbMarkaz.ReadOnly = False
        Me.cmbMarkaz.Size = New System.Drawing.Size(54, 23)
        Me.cmbMarkaz.TabIndex = 3
        Me.cmbMarkaz.Tag = "0"
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(188, 51)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(32, 13)
        Me.Label5.TabIndex = 17
        Me.Label5.Text = "مركز:"
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.txtTitleFromGrp)
        Me.GroupBox1.Controls.Add(Me.txtFromGrp)
        Me.GroupBox1.Controls.Add(Me.txtToGrp)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.txtTitleToGrp)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.ForeColor = System.Drawing.Color.DarkGreen
        Me.GroupBox1.Location = New System.Drawing.Point(293, 7)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(241, 83)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "محدوده گروه كالا"
        '
        'txtTitleFromGrp
        '
        Me.txtTitleFromGrp.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTitleFromGrp.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtTitleFromGrp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtTitleFromGrp.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.txtTitleFromGrp.Location = New System.Drawing.Point(6, 28)
        Me.txtTitleFromGrp.Name = "txtTitleFromGrp"
        Me.txtTitleFromGrp.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtTitleFromGrp.Size = New System.Drawing.Size(124, 19)
        Me.txtTitleFromGrp.TabIndex = 57
        '
        'txtFromGrp
        '
        Me.txtFromGrp.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtFromGrp.FlatComboStyle = Component_Library.PopupComboBox.styles.Flat
        Me.txtFromGrp.ForeColor = System.Drawing.Color.DarkSeaGreen
        Me.txtFromGrp.Location = New System.Drawing.Point(133, 27)
        Me.txtFromGrp.MaskType = Component_Library.MaskTextBox.Type.None
        Me.txtFromGrp.MaxLength = 3
        Me.txtFromGrp.MoveWithEnter = False
        Me.txtFromGrp.Name = "txtFromGrp"
        Me.txtFromGrp.ReadOnly = False
        Me.txtFromGrp.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtFromGrp.Size = New System.Drawing.Size(53, 23)
        Me.txtFromGrp.TabIndex = 0
        '
        'txtToGrp
        '
        Me.txtToGrp.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtToGrp.FlatComboStyle = Component_Library.PopupComboBox.styles.Flat
        Me.txtToGrp.ForeColor = System.Drawing.Color.DarkSeaGreen
        Me.txtToGrp.Location = New System.Drawing.Point(133, 55)
        Me.txtToGrp.MaskType = Component_Library.MaskTextBox.Type.None
        Me.txtToGrp.MaxLength = 3
        Me.txtToGrp.MoveWithEnter = False
        Me.txtToGrp.Name = "txtToGrp"
        Me.txtToGrp.ReadOnly = False
        Me.txtToGrp.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtToGrp.Size = New System.Drawing.Size(53, 23)
        Me.txtToGrp.TabIndex = 1
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(188, 57)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(40, 13)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "تا گروه:"
        '
        'txtTitleToGrp
        '
        Me.txtTitleToGrp.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTitleToGrp.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtTitleToGrp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtTitleToGrp.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.txtTitleToGrp.Location = New System.Drawing.Point(6, 56)
        Me.txtTitleToGrp.Name = "txtTitleToGrp"
        Me.txtTitleToGrp.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtTitleToGrp.Size = New System.Drawing.Size(124, 19)
        Me.txtTitleToGrp.TabIndex = 56
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(188, 30)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(41, 13)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "از گروه:"
        '
        'txtMarkaz
        '
        Me.txtMarkaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMarkaz.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtMarkaz.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtMarkaz.ForeColor = System.Drawing.Color.Black
        Me.txtMarkaz.Location = New System.Drawing.Point(6, 48)
        Me.txtMarkaz.Name = "txtMarkaz"
        Me.txtMarkaz.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtMarkaz.Size = New System.Drawing.Size(124, 20)
        Me.txtMarkaz.TabIndex = 62
        '
        'txtAnbar
        '
        Me.txtAnbar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAnbar.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtAnbar.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtAnbar.ForeColor = System.Drawing.Color.Black
        Me.txtAnbar.Location = New System.Drawing.Point(6, 18)
        Me.txtAnbar.Name = "txtAnbar"
        Me.txtAnbar.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtAnbar.Size = New System.Drawing.Size(124, 19)
        Me.txtAnbar.TabIndex = 61
        '
        'GroupBox5
        '
        Me.GroupBox5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox5.Controls.Add(Me.txtMarkaz)
        Me.GroupBox5.Controls.Add(Me.Label5)
        Me.GroupBox5.Controls.Add(Me.txtAnbar)
        Me.GroupBox5.Controls.Add(Me.cmbMarkaz)
        Me.GroupBox5.Controls.Add(Me.cmbAnbar)
        Me.GroupBox5.Controls.Add(Me.Label2)
        Me.GroupBox5.Location = New System.Drawing.Point(293, 169)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(241, 80)
        Me.GroupBox5.TabIndex = 2
        Me.GroupBox5.TabStop = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.chkMarkaz)
        Me.GroupBox2.Controls.Add(Me.chkMonth)
        Me.GroupBox2.ForeColor = System.Drawing.Color.DarkGreen
        Me.GroupBox2.Location = New System.Drawing.Point(53, 64)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(234, 37)
        Me.GroupBox2.TabIndex = 4
        Me.GroupBox2.TabStop = False
        '
        'chkMarkaz
        '
        Me.chkMarkaz.AutoSize = True
        Me.chkMarkaz.ForeColor = System.Drawing.Color.Black
        Me.chkMarkaz.Location = New System.Drawing.Point(19, 13)
        Me.chkMarkaz.Name = "chkMarkaz"
        Me.chkMarkaz.Size = New System.Drawing.Size(92, 17)
        Me.chkMarkaz.TabIndex = 1
        Me.chkMarkaz.Text = "به تفکیک مرکز"
        Me.chkMarkaz.UseVisualStyleBackColor = True
        '
        'chkMonth
        '
        Me.chkMonth.AutoSize = True
        Me.chkMonth.ForeColor = System.Drawing.Color.Black
        Me.chkMonth.Location = New System.Drawing.Point(129, 13)
        Me.chkMonth.Name = "chkMonth"
        Me.chkMonth.Size = New System.Drawing.Size(85, 17)
        Me.chkMonth.TabIndex = 0
        Me.chkMonth.Text = "به تفکیک ماه"
        Me.chkMonth.UseVisualStyleBackColor = True
        '
        'grpMonth
        '
        Me.grpMonth.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpMonth.Controls.Add(Me.rdbMiladi)
        Me.grpMonth.Controls.Add(Me.rdbGhamari)
        Me.grpMonth.Controls.Add(Me.rdbShamsi)
        Me.grpMonth.ForeColor = System.Drawing.Color.DarkGreen
        Me.grpMonth.Location = New System.Drawing.Point(6, 154)
        Me.grpMonth.Name = "grpMonth"
        Me.grpMonth.Size = New System.Drawing.Size(281, 45)
        Me.grpMonth.TabIndex = 6
        Me.grpMonth.TabStop = False
        Me.grpMonth.Text = "نمايش ماه به:"
        '
        'rdbMiladi
        '
        Me.rdbMiladi.AutoSize = True
        Me.rdbMiladi.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rdbMiladi.Location = New System.Drawing.Point(87, 21)
        Me.rdbMiladi.Name = "rdbMiladi"
        Me.rdbMiladi.Size = New System.Drawing.Size(58, 17)
        Me.rdbMiladi.TabIndex = 16
        Me.rdbMiladi.Text = "ميلادی"
        Me.rdbMiladi.UseVisualStyleBackColor = True
        '
        'rdbGhamari
        '
        Me.rdbGhamari.AutoSize = True
        Me.rdbGhamari.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rdbGhamari.Location = New System.Drawing.Point(20, 21)
        Me.rdbGhamari.Name = "rdbGhamari"
        Me.rdbGhamari.Size = New System.Drawing.Size(44, 17)
        Me.rdbGhamari.TabIndex = 15
        Me.rdbGhamari.Text = "دری"
        Me.rdbGhamari.UseVisualStyleBackColor = True
        '
        'rdbShamsi
        '
        Me.rdbShamsi.AutoSize = True
        Me.rdbShamsi.Checked = True
        Me.rdbShamsi.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rdbShamsi.Location = New System.Drawing.Point(155, 21)
        Me.rdbShamsi.Name = "rdbShamsi"
        Me.rdbShamsi.Size = New System.Drawing.Size(66, 17)
        Me.rdbShamsi.TabIndex = 14
        Me.rdbShamsi.TabStop = True
        Me.rdbShamsi.Text = "شمسی"
        Me.rdbShamsi.UseVisualStyleBackColor = True
        '
        'grpSort
        '
        Me.grpSort.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpSort.Controls.Add(Me.rdbName)
        Me.grpSort.Controls.Add(Me.rdbSum)
        Me.grpSort.Controls.Add(Me.rdbCode)
        Me.grpSort.ForeColor = System.Drawing.Color.DarkGreen
        Me.grpSort.Location = New System.Drawing.Point(6, 105)
        Me.grpSort.Name = "grpSort"
        Me.grpSort.Size = New System.Drawing.Size(281, 45)
        Me.grpSort.TabIndex = 5
        Me.grpSort.TabStop = False
        Me.grpSort.Text = "ترتیب بر اساس:"
        '
        'rdbName
        '
        Me.rdbName.AutoSize = True
        Me.rdbName.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rdbName.Location = New System.Drawing.Point(107, 21)
        Me.rdbName.Name = "rdbName"
        Me.rdbName.Size = New System.Drawing.Size(38, 17)
        Me.rdbName.TabIndex = 16
        Me.rdbName.Text = "نام"
        Me.rdbName.UseVisualStyleBackColor = True
        '
        'rdbSum
        '
        Me.rdbSum.AutoSize = True
        Me.rdbSum.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rdbSum.Location = New System.Drawing.Point(19, 21)
        Me.rdbSum.Name = "rdbSum"
        Me.rdbSum.Size = New System.Drawing.Size(45, 17)
        Me.rdbSum.TabIndex = 15
        Me.rdbSum.Text = "جمع"
        Me.rdbSum.UseVisualStyleBackColor = True
        '
        'rdbCode
        '
        Me.rdbCode.AutoSize = True
        Me.rdbCode.Checked = True
        Me.rdbCode.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rdbCode.Location = New System.Drawing.Point(185, 21)
        Me.rdbCode.Name = "rdbCode"
        Me.rdbCode.Size = New System.Drawing.Size(36, 17)
        Me.rdbCode.TabIndex = 14
        Me.rdbCode.TabStop = True
        Me.rdbCode.Text = "کد"
        Me.rdbCode.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.Controls.Add(Me.rdbKoli)
        Me.GroupBox3.Controls.Add(Me.rdbAsli)
        Me.GroupBox3.ForeColor = System.Drawing.Color.DarkGreen
        Me.GroupBox3.Location = New System.Drawing.Point(6, 203)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(281, 45)
        Me.GroupBox3.TabIndex = 10
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "محاسبه فروش:"
        '
        'rdbKoli
        '
        Me.rdbKoli.AutoSize = True
        Me.rdbKoli.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rdbKoli.Location = New System.Drawing.Point(48, 21)
        Me.rdbKoli.Name = "rdbKoli"
        Me.rdbKoli.Size = New System.Drawing.Size(69, 17)
        Me.rdbKoli.TabIndex = 16
        Me.rdbKoli.Text = "واحد کلی"
        Me.rdbKoli.UseVisualStyleBackColor = True
        Me.rdbKoli.Visible = False
        '
        'rdbAsli
        '
        Me.rdbAsli.AutoSize = True
        Me.rdbAsli.Checked = True
        Me.rdbAsli.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rdbAsli.Location = New System.Drawing.Point(145, 21)
        Me.rdbAsli.Name = "rdbAsli"
        Me.rdbAsli.Size = New System.Drawing.Size(76, 17)
        Me.rdbAsli.TabIndex = 14
        Me.rdbAsli.TabStop = True
        Me.rdbAsli.Text = "واحد اصلی"
        Me.rdbAsli.UseVisualStyleBackColor = True
        '
        'rptfrmStrAmarForoosh
        '
        Me.AcceptButton = Me.btnReport
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 14)
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(543, 292)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.grpSort)
        Me.Controls.Add(Me.grpGoroh)
        Me.Controls.Add(Me.grpMonth)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnReport)
        Me.Controls.Add(Me.GroupBox4)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "xFont", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Font = My.MySettings.Default.xFont
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "rptfrmStrAmarForoosh"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " گزارش آمار فروش"
        Me.grpGoroh.ResumeLayout(False)
        Me.grpGoroh.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.grpMonth.ResumeLayout(False)
        Me.grpMonth.PerformLayout()
        Me.grpSort.ResumeLayout(False)
        Me.grpSort.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents txtTitleFromPrsn As System.Windows.Forms.Label
    Friend WithEvents txtFromPrsn As Component_Library.PopupComboBox
    Friend WithEvents txtToPrsn As Component_Library.PopupComboBox
    Friend WithEvents txtTitleToPrsn As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtMarkaz As System.Windows.Forms.Label
    Friend WithEvents txtAnbar As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtDateFrom As Component_Library.PopupComboBox
    Friend WithEvents txtDateTo As Component_Library.PopupComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents chkMarkaz As System.Windows.Forms.CheckBox
    Friend WithEvents chkMonth As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents grpGoroh As System.Windows.Forms.GroupBox
    Friend WithEvents btnCancel As Component_Library.MaskButton
    Friend WithEvents btnReport As Component_Library.MaskButton
    Friend WithEvents cmbAnbar As Component_Library.PopupComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmbMarkaz As Component_Library.PopupComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtTitleFromGrp As System.Windows.Forms.Label
    Friend WithEvents txtFromGrp As Component_Library.PopupComboBox
    Friend WithEvents txtToGrp As Component_Library.PopupComboBox
    Friend WithEvents txtTitleToGrp As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents grpMonth As System.Windows.Forms.GroupBox
    Friend WithEvents rdbMiladi As System.Windows.Forms.RadioButton
    Friend WithEvents rdbGhamari As System.Windows.Forms.RadioButton
    Friend WithEvents rdbShamsi As System.Windows.Forms.RadioButton
    Friend WithEvents grpSort As System.Windows.Forms.GroupBox
    Friend WithEvents rdbName As System.Windows.Forms.RadioButton
    Friend WithEvents rdbSum As System.Windows.Forms.RadioButton
    Friend WithEvents rdbCode As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents rdbKoli As System.Windows.Forms.RadioButton
    Friend WithEvents rdbAsli As System.Windows.Forms.RadioButton
End Class
