Imports Component_Library
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptfrmStrFasli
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
        Me.lblKala = New System.Windows.Forms.Label
        Me.btnCancel = New Component_Library.MaskButton
        Me.btnReport = New Component_Library.MaskButton
        Me.Grp1 = New System.Windows.Forms.GroupBox
        Me.txtTitleFromGrp = New System.Windows.Forms.Label
        Me.txtFromGrp = New Component_Library.PopupComboBox
        Me.lblGrpF = New System.Windows.Forms.Label
        Me.lblGrpT = New System.Windows.Forms.Label
        Me.txtTitleToGrp = New System.Windows.Forms.Label
        Me.txtToGrp = New Component_Library.PopupComboBox
        Me.txtTitleAnbar = New System.Windows.Forms.Label
        Me.cmbAnbar = New Component_Library.PopupComboBox
        Me.Grp3 = New System.Windows.Forms.GroupBox
        Me.Grp2 = New System.Windows.Forms.GroupBox
        Me.txtTitleFromPrsn = New System.Windows.Forms.Label
        Me.txtFromPrsn = New Component_Library.PopupComboBox
        Me.lblF = New System.Windows.Forms.Label
        Me.lblT = New System.Windows.Forms.Label
        Me.txtTitleToPrsn = New System.Windows.Forms.Label
        Me.txtToPrsn = New Component_Library.PopupComboBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.txtTitleMrkz = New System.Windows.Forms.Label
        Me.cmbMrkz = New Component_Library.PopupComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Grp7 = New System.Windows.Forms.GroupBox
        Me.txtDateFrom = New Component_Library.PopupComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtDateTo = New Component_Library.PopupComboBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.rdbKharid = New System.Windows.Forms.RadioButton
        Me.rdbForosh = New System.Windows.Forms.RadioButton
        Me.Grp1.SuspendLayout()
        Me.Grp3.SuspendLayout()
        Me.Grp2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Grp7.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblKala
        '
        Me.lblKala.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblKala.AutoSize = True
        Me.lblKala.ForeColor = System.Drawing.Color.Black
        Me.lblKala.Location = New System.Drawing.Point(162, 19)
        Me.lblKala.Name = "lblKala"
        Me.lblKala.Size = New System.Drawing.Size(28, 13)
        Me.lblKala.TabIndex = 13
        Me.lblKala.Text = "انبار:"
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.btnCancel.Location = New System.Drawing.Point(12, 154)
        Me.btnCancel.MaskType = Component_Library.MaskButton.Type.Add
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnCancel.SchemeColor = Component_Library.MaskButton.Scheme.Green
        Me.btnCancel.Size = New System.Drawing.Size(62, 18)
        Me.btnCancel.TabIndex = 8
        Me.btnCancel.Text = "انصراف"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'btnReport
        '
        Me.btnReport.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnReport.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnReport.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.btnReport.Location = New System.Drawing.Point(95, 154)
        Me.btnReport.MaskType = Component_Library.MaskButton.Type.Report
        Me.btnReport.Name = "btnReport"
        Me.btnReport.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnReport.SchemeColor = Component_Library.MaskButton.Scheme.Green
        Me.btnReport.Size = New System.Drawing.Size(62, 18)
        Me.btnReport.TabIndex = 7
        Me.btnReport.Text = "گزارش"
        Me.btnReport.UseVisualStyleBackColor = False
        '
        'Grp1
        '
        Me.Grp1.Controls.Add(Me.txtTitleFromGrp)
        Me.Grp1.Controls.Add(Me.txtFromGrp)
        Me.Grp1.Controls.Add(Me.lblGrpF)
        Me.Grp1.Controls.Add(Me.lblGrpT)
        Me.Grp1.Controls.Add(Me.txtTitleToGrp)
        Me.Grp1.Controls.Add(Me.txtToGrp)
        Me.Grp1.ForeColor = System.Drawing.Color.DarkGreen
        Me.Grp1.Location = New System.Drawing.Point(260, 0)
        Me.Grp1.Name = "Grp1"
        Me.Grp1.Size = New System.Drawing.Size(205, 73)
        Me.Grp1.TabIndex = 0
        Me.Grp1.TabStop = False
        Me.Grp1.Text = "محدوده گروه شخص"
        '
        'txtTitleFromGrp
        '
        Me.txtTitleFromGrp.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtTitleFromGrp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtTitleFromGrp.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.txtTitleFromGrp.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.txtTitleFromGrp.Location = New System.Drawing.Point(5, 20)
        Me.txtTitleFromGrp.Name = "txtTitleFromGrp"
        Me.txtTitleFromGrp.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtTitleFromGrp.Size = New System.Drawing.Size(99, 15)
        Me.txtTitleFromGrp.TabIndex = 57
        '
        'txtFromGrp
        '
        Me.txtFromGrp.FlatComboStyle = Component_Library.PopupComboBox.styles.List
        Me.txtFromGrp.ForeColor = System.Drawing.Color.DarkSeaGreen
        Me.txtFromGrp.Location = New System.Drawing.Point(106, 19)
        Me.txtFromGrp.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtFromGrp.MaxLength = 3
        Me.txtFromGrp.MoveWithEnter = False
        Me.txtFromGrp.Name = "txtFromGrp"
        Me.txtFromGrp.ReadOnly = False
        Me.txtFromGrp.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtFromGrp.Size = New System.Drawing.Size(43, 23)
        Me.txtFromGrp.TabIndex = 0
        '
        'lblGrpF
        '
        Me.lblGrpF.AutoSize = True
        Me.lblGrpF.ForeColor = System.Drawing.Color.Black
        Me.lblGrpF.Location = New System.Drawing.Point(150, 22)
        Me.lblGrpF.Name = "lblGrpF"
        Me.lblGrpF.Size = New System.Drawing.Size(41, 13)
        Me.lblGrpF.TabIndex = 11
        Me.lblGrpF.Text = "از گروه:"
        '
        'lblGrpT
        '
        Me.lblGrpT.AutoSize = True
        Me.lblGrpT.ForeColor = System.Drawing.Color.Black
        Me.lblGrpT.Location = New System.Drawing.Point(150, 46)
        Me.lblGrpT.Name = "lblGrpT"
        Me.lblGrpT.Size = New System.Drawing.Size(17, 13)
        Me.lblGrpT.TabIndex = 12
        Me.lblGrpT.Text = "تا:"
        '
        'txtTitleToGrp
        '
        Me.txtTitleToGrp.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtTitleToGrp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtTitleToGrp.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.txtTitleToGrp.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.txtTitleToGrp.Location = New System.Drawing.Point(5, 42)
        Me.txtTitleToGrp.Name = "txtTitleToGrp"
        Me.txtTitleToGrp.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtTitleToGrp.Size = New System.Drawing.Size(99, 16)
        Me.txtTitleToGrp.TabIndex = 56
        '
        'txtToGrp
        '
        Me.txtToGrp.FlatComboStyle = Component_Library.PopupComboBox.styles.List
        Me.txtToGrp.ForeColor = System.Drawing.Color.DarkSeaGreen
        Me.txtToGrp.Location = New System.Drawing.Point(106, 42)
        Me.txtToGrp.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtToGrp.MaxLength = 3
        Me.txtToGrp.MoveWithEnter = False
        Me.txtToGrp.Name = "txtToGrp"
        Me.txtToGrp.ReadOnly = False
        Me.txtToGrp.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtToGrp.Size = New System.Drawing.Size(43, 23)
        Me.txtToGrp.TabIndex = 1
        '
        'txtTitleAnbar
        '
        Me.txtTitleAnbar.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtTitleAnbar.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtTitleAnbar.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.txtTitleAnbar.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.txtTitleAnbar.Location = New System.Drawing.Point(5, 16)
        Me.txtTitleAnbar.Name = "txtTitleAnbar"
        Me.txtTitleAnbar.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtTitleAnbar.Size = New System.Drawing.Size(99, 16)
        Me.txtTitleAnbar.TabIndex = 57
        '
        'cmbAnbar
        '
        Me.cmbAnbar.FlatComboStyle = Component_Library.PopupComboBox.styles.List
        Me.cmbAnbar.ForeColor = System.Drawing.Color.DarkSeaGreen
        Me.cmbAnbar.Location = New System.Drawing.Point(106, 15)
        Me.cmbAnbar.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.cmbAnbar.MaxLength = 2
        Me.cmbAnbar.MoveWithEnter = False
        Me.cmbAnbar.Name = "cmbAnbar"
        Me.cmbAnbar.ReadOnly = False
        Me.cmbAnbar.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmbAnbar.Size = New System.Drawing.Size(43, 23)
        Me.cmbAnbar.TabIndex = 58
        '
        'Grp3
        '
        Me.Grp3.Controls.Add(Me.txtTitleAnbar)
        Me.Grp3.Controls.Add(Me.cmbAnbar)
        Me.Grp3.Controls.Add(Me.lblKala)
        Me.Grp3.ForeColor = System.Drawing.Color.DarkGreen
        Me.Grp3.Location = New System.Drawing.Point(260, 139)
        Me.Grp3.Name = "Grp3"
        Me.Grp3.Size = New System.Drawing.Size(205, 46)
        Me.Grp3.TabIndex = 2
        Me.Grp3.TabStop = False
        Me.Grp3.Text = "انتخاب انبار"
        '
        'Grp2
        '
        Me.Grp2.Controls.Add(Me.txtTitleFromPrsn)
        Me.Grp2.Controls.Add(Me.txtFromPrsn)
        Me.Grp2.Controls.Add(Me.lblF)
        Me.Grp2.Controls.Add(Me.lblT)
        Me.Grp2.Controls.Add(Me.txtTitleToPrsn)
        Me.Grp2.Controls.Add(Me.txtToPrsn)
        Me.Grp2.ForeColor = System.Drawing.Color.DarkGreen
        Me.Grp2.Location = New System.Drawing.Point(260, 70)
        Me.Grp2.Name = "Grp2"
        Me.Grp2.Size = New System.Drawing.Size(205, 71)
        Me.Grp2.TabIndex = 1
        Me.Grp2.TabStop = False
        Me.Grp2.Text = "محدوده شخص"
        '
        'txtTitleFromPrsn
        '
        Me.txtTitleFromPrsn.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtTitleFromPrsn.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtTitleFromPrsn.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.txtTitleFromPrsn.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.txtTitleFromPrsn.Location = New System.Drawing.Point(5, 19)
        Me.txtTitleFromPrsn.Name = "txtTitleFromPrsn"
        Me.txtTitleFromPrsn.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtTitleFromPrsn.Size = New System.Drawing.Size(97, 16)
        Me.txtTitleFromPrsn.TabIndex = 57
        '
        'txtFromPrsn
        '
        Me.txtFromPrsn.FlatComboStyle = Component_Library.PopupComboBox.styles.List
        Me.txtFromPrsn.ForeColor = System.Drawing.Color.DarkSeaGreen
        Me.txtFromPrsn.Location = New System.Drawing.Point(104, 18)
        Me.txtFromPrsn.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtFromPrsn.MaxLength = 7
        Me.txtFromPrsn.MoveWithEnter = False
        Me.txtFromPrsn.Name = "txtFromPrsn"
        Me.txtFromPrsn.ReadOnly = False
        Me.txtFromPrsn.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtFromPrsn.Size = New System.Drawing.Size(43, 23)
        Me.txtFromPrsn.TabIndex = 0
        '
        'lblF
        '
        Me.lblF.AutoSize = True
        Me.lblF.ForeColor = System.Drawing.Color.Black
        Me.lblF.Location = New System.Drawing.Point(148, 21)
        Me.lblF.Name = "lblF"
        Me.lblF.Size = New System.Drawing.Size(52, 13)
        Me.lblF.TabIndex = 11
        Me.lblF.Text = "از شخص:"
        '
        'lblT
        '
        Me.lblT.AutoSize = True
        Me.lblT.ForeColor = System.Drawing.Color.Black
        Me.lblT.Location = New System.Drawing.Point(148, 45)
        Me.lblT.Name = "lblT"
        Me.lblT.Size = New System.Drawing.Size(17, 13)
        Me.lblT.TabIndex = 12
        Me.lblT.Text = "تا:"
        '
        'txtTitleToPrsn
        '
        Me.txtTitleToPrsn.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtTitleToPrsn.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtTitleToPrsn.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.txtTitleToPrsn.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.txtTitleToPrsn.Location = New System.Drawing.Point(5, 42)
        Me.txtTitleToPrsn.Name = "txtTitleToPrsn"
        Me.txtTitleToPrsn.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtTitleToPrsn.Size = New System.Drawing.Size(97, 15)
        Me.txtTitleToPrsn.TabIndex = 56
        '
        'txtToPrsn
        '
        Me.txtToPrsn.FlatComboStyle = Component_Library.PopupComboBox.styles.List
        Me.txtToPrsn.ForeColor = System.Drawing.Color.DarkSeaGreen
        Me.txtToPrsn.Location = New System.Drawing.Point(104, 41)
        Me.txtToPrsn.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtToPrsn.MaxLength = 7
        Me.txtToPrsn.MoveWithEnter = False
        Me.txtToPrsn.Name = "txtToPrsn"
        Me.txtToPrsn.ReadOnly = False
        Me.txtToPrsn.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtToPrsn.Size = New System.Drawing.Size(43, 23)
        Me.txtToPrsn.TabIndex = 1
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txtTitleMrkz)
        Me.GroupBox1.Controls.Add(Me.cmbMrkz)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.ForeColor = System.Drawing.Color.DarkGreen
        Me.GroupBox1.Location = New System.Drawing.Point(12, 5)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(240, 44)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "انتخاب مرکز"
        '
        'txtTitleMrkz
        '
        Me.txtTitleMrkz.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtTitleMrkz.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtTitleMrkz.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.txtTitleMrkz.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.txtTitleMrkz.Location = New System.Drawing.Point(10, 18)
        Me.txtTitleMrkz.Name = "txtTitleMrkz"
        Me.txtTitleMrkz.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtTitleMrkz.Size = New System.Drawing.Size(116, 16)
        Me.txtTitleMrkz.TabIndex = 57
        '
        'cmbMrkz
        '
        Me.cmbMrkz.FlatComboStyle = Component_Library.PopupComboBox.styles.List
        Me.cmbMrkz.ForeColor = System.Drawing.Color.DarkSeaGreen
        Me.cmbMrkz.Location = New System.Drawing.Point(129, 15)
        Me.cmbMrkz.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.cmbMrkz.MaxLength = 2
        Me.cmbMrkz.MoveWithEnter = False
        Me.cmbMrkz.Name = "cmbMrkz"
        Me.cmbMrkz.ReadOnly = False
        Me.cmbMrkz.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmbMrkz.Size = New System.Drawing.Size(43, 23)
        Me.cmbMrkz.TabIndex = 58
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(197, 19)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(32, 13)
        Me.Label3.TabIndex = 13
        Me.Label3.Text = "مرکز:"
        '
        'Grp7
        '
        Me.Grp7.Controls.Add(Me.txtDateFrom)
        Me.Grp7.Controls.Add(Me.Label2)
        Me.Grp7.Controls.Add(Me.txtDateTo)
        Me.Grp7.Controls.Add(Me.Label5)
        Me.Grp7.ForeColor = System.Drawing.Color.DarkGreen
        Me.Grp7.Location = New System.Drawing.Point(12, 53)
        Me.Grp7.Name = "Grp7"
        Me.Grp7.Size = New System.Drawing.Size(240, 44)
        Me.Grp7.TabIndex = 4
        Me.Grp7.TabStop = False
        Me.Grp7.Text = "محدوده تاريخ"
        '
        'txtDateFrom
        '
        Me.txtDateFrom.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDateFrom.FlatComboStyle = Component_Library.PopupComboBox.styles.List
        Me.txtDateFrom.Location = New System.Drawing.Point(109, 17)
        Me.txtDateFrom.MaskType = Component_Library.MaskTextBox.Type.LongDate
        Me.txtDateFrom.MaxLength = 6
        Me.txtDateFrom.MoveWithEnter = False
        Me.txtDateFrom.Name = "txtDateFrom"
        Me.txtDateFrom.ReadOnly = False
        Me.txtDateFrom.Size = New System.Drawing.Size(80, 23)
        Me.txtDateFrom.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(193, 21)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(42, 13)
        Me.Label2.TabIndex = 11
        Me.Label2.Text = "از تاريخ:"
        '
        'txtDateTo
        '
        Me.txtDateTo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDateTo.FlatComboStyle = Component_Library.PopupComboBox.styles.List
        Me.txtDateTo.Location = New System.Drawing.Point(6, 17)
        Me.txtDateTo.MaskType = Component_Library.MaskTextBox.Type.LongDate
        Me.txtDateTo.MaxLength = 6
        Me.txtDateTo.MoveWithEnter = False
        Me.txtDateTo.Name = "txtDateTo"
        Me.txtDateTo.ReadOnly = False
        Me.txtDateTo.Size = New System.Drawing.Size(81, 23)
        Me.txtDateTo.TabIndex = 1
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(88, 21)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(17, 13)
        Me.Label5.TabIndex = 15
        Me.Label5.Text = "تا:"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.rdbKharid)
        Me.GroupBox2.Controls.Add(Me.rdbForosh)
        Me.GroupBox2.ForeColor = System.Drawing.Color.DarkGreen
        Me.GroupBox2.Location = New System.Drawing.Point(12, 102)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(240, 39)
        Me.GroupBox2.TabIndex = 5
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "نوع گزارش"
        '
        'rdbKharid
        '
        Me.rdbKharid.AutoSize = True
        Me.rdbKharid.ForeColor = System.Drawing.Color.Black
        Me.rdbKharid.Location = New System.Drawing.Point(17, 18)
        Me.rdbKharid.Name = "rdbKharid"
        Me.rdbKharid.Size = New System.Drawing.Size(79, 17)
        Me.rdbKharid.TabIndex = 1
        Me.rdbKharid.Text = "گزارش خرید"
        Me.rdbKharid.UseVisualStyleBackColor = True
        '
        'rdbForosh
        '
        Me.rdbForosh.AutoSize = True
        Me.rdbForosh.Checked = True
        Me.rdbForosh.ForeColor = System.Drawing.Color.Black
        Me.rdbForosh.Location = New System.Drawing.Point(120, 18)
        Me.rdbForosh.Name = "rdbForosh"
        Me.rdbForosh.Size = New System.Drawing.Size(86, 17)
        Me.rdbForosh.TabIndex = 0
        Me.rdbForosh.TabStop = True
        Me.rdbForosh.Text = "گزارش فروش"
        Me.rdbForosh.UseVisualStyleBackColor = True
        '
        'rptfrmStrFasli
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 14)
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(468, 195)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Grp7)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Grp2)
        Me.Controls.Add(Me.Grp3)
        Me.Controls.Add(Me.Grp1)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnReport)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "xFont", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Font = My.MySettings.Default.xFont
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "rptfrmStrFasli"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "گزارش فصلی"
        Me.Grp1.ResumeLayout(False)
        Me.Grp1.PerformLayout()
        Me.Grp3.ResumeLayout(False)
        Me.Grp3.PerformLayout()
        Me.Grp2.ResumeLayout(False)
        Me.Grp2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Grp7.ResumeLayout(False)
        Me.Grp7.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents txtTitleAnbar As System.Windows.Forms.Label
    Friend WithEvents cmbAnbar As Component_Library.PopupComboBox
    Friend WithEvents Grp3 As System.Windows.Forms.GroupBox
    Friend WithEvents txtTitleFromGrp As System.Windows.Forms.Label
    Friend WithEvents txtFromGrp As Component_Library.PopupComboBox
    Friend WithEvents lblGrpF As System.Windows.Forms.Label
    Friend WithEvents lblGrpT As System.Windows.Forms.Label
    Friend WithEvents txtTitleToGrp As System.Windows.Forms.Label
    Friend WithEvents txtToGrp As Component_Library.PopupComboBox
    Friend WithEvents lblKala As System.Windows.Forms.Label
    Friend WithEvents btnCancel As Component_Library.MaskButton
    Friend WithEvents btnReport As Component_Library.MaskButton
    Friend WithEvents Grp1 As System.Windows.Forms.GroupBox
    Friend WithEvents Grp2 As System.Windows.Forms.GroupBox
    Friend WithEvents txtTitleFromPrsn As System.Windows.Forms.Label
    Friend WithEvents txtFromPrsn As Component_Library.PopupComboBox
    Friend WithEvents lblF As System.Windows.Forms.Label
    Friend WithEvents lblT As System.Windows.Forms.Label
    Friend WithEvents txtTitleToPrsn As System.Windows.Forms.Label
    Friend WithEvents txtToPrsn As Component_Library.PopupComboBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtTitleMrkz As System.Windows.Forms.Label
    Friend WithEvents cmbMrkz As Component_Library.PopupComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Grp7 As System.Windows.Forms.GroupBox
    Friend WithEvents txtDateFrom As Component_Library.PopupComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtDateTo As Component_Library.PopupComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents rdbKharid As System.Windows.Forms.RadioButton
    Friend WithEvents rdbForosh As System.Windows.Forms.RadioButton
End Class
