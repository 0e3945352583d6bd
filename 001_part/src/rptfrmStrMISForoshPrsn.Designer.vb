<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptfrmStrMISForoshPrsn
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
        Me.txtAnbar = New System.Windows.Forms.Label
        Me.cmbAnbar = New Component_Library.PopupComboBox
        Me.Grp3 = New System.Windows.Forms.GroupBox
        Me.Grp4 = New System.Windows.Forms.GroupBox
        Me.txtMoshtari = New System.Windows.Forms.Label
        Me.cmbMoshtari = New Component_Library.PopupComboBox
        Me.lblMoshtari = New System.Windows.Forms.Label
        Me.Grp7 = New System.Windows.Forms.GroupBox
        Me.txtDateFrom = New Component_Library.PopupComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtDateTo = New Component_Library.PopupComboBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Grp2 = New System.Windows.Forms.GroupBox
        Me.txtTitleFromPrsn = New System.Windows.Forms.Label
        Me.txtFromPrsn = New Component_Library.PopupComboBox
        Me.lblF = New System.Windows.Forms.Label
        Me.lblT = New System.Windows.Forms.Label
        Me.txtTitleToPrsn = New System.Windows.Forms.Label
        Me.txtToPrsn = New Component_Library.PopupComboBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.txtTitleFromGrpKala = New System.Windows.Forms.Label
        Me.txtFromGrpKala = New Component_Library.PopupComboBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtTitleToGrpKala = New System.Windows.Forms.Label
        Me.txtToGrpKala = New Component_Library.PopupComboBox
        Me.Grp1.SuspendLayout()
        Me.Grp3.SuspendLayout()
        Me.Grp4.SuspendLayout()
        Me.Grp7.SuspendLayout()
        Me.Grp2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblKala
        '
        Me.lblKala.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblKala.AutoSize = True
        Me.lblKala.ForeColor = System.Drawing.Color.Black
        Me.lblKala.Location = New System.Drawing.Point(187, 24)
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
        Me.btnCancel.Location = New System.Drawing.Point(8, 210)
        Me.btnCancel.MaskType = Component_Library.MaskButton.Type.Bitmap
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnCancel.SchemeColor = Component_Library.MaskButton.Scheme.Green
        Me.btnCancel.Size = New System.Drawing.Size(77, 22)
        Me.btnCancel.TabIndex = 6
        Me.btnCancel.Text = "انصراف"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'btnReport
        '
        Me.btnReport.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnReport.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnReport.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.btnReport.Location = New System.Drawing.Point(89, 210)
        Me.btnReport.MaskType = Component_Library.MaskButton.Type.Report
        Me.btnReport.Name = "btnReport"
        Me.btnReport.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnReport.SchemeColor = Component_Library.MaskButton.Scheme.Green
        Me.btnReport.Size = New System.Drawing.Size(77, 22)
        Me.btnReport.TabIndex = 5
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
        Me.Grp1.Location = New System.Drawing.Point(260, 7)
        Me.Grp1.Name = "Grp1"
        Me.Grp1.Size = New System.Drawing.Size(239, 86)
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
        Me.txtTitleFromGrp.Location = New System.Drawing.Point(6, 25)
        Me.txtTitleFromGrp.Name = "txtTitleFromGrp"
        Me.txtTitleFromGrp.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtTitleFromGrp.Size = New System.Drawing.Size(124, 20)
        Me.txtTitleFromGrp.TabIndex = 57
        '
        'txtFromGrp
        '
        Me.txtFromGrp.FlatComboStyle = Component_Library.PopupComboBox.styles.System
        Me.txtFromGrp.ForeColor = System.Drawing.Color.DarkSeaGreen
        Me.txtFromGrp.Location = New System.Drawing.Point(132, 24)
        Me.txtFromGrp.MaskType = Component_Library.MaskTextBox.Type.Digit
        Me.txtFromGrp.MaxLength = 3
        Me.txtFromGrp.MoveWithEnter = False
        Me.txtFromGrp.Name = "txtFromGrp"
        Me.txtFromGrp.ReadOnly = False
        Me.txtFromGrp.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtFromGrp.Size = New System.Drawing.Size(54, 23)
        Me.txtFromGrp.TabIndex = 0
        '
        'lblGrpF
        '
        Me.lblGrpF.AutoSize = True
        Me.lblGrpF.ForeColor = System.Drawing.Color.Black
        Me.lblGrpF.Location = New System.Drawing.Point(187, 28)
        Me.lblGrpF.Name = "lblGrpF"
        Me.lblGrpF.Size = New System.Drawing.Size(41, 13)
        Me.lblGrpF.TabIndex = 11
        Me.lblGrpF.Text = "از گروه:"
        '
        'lblGrpT
        '
        Me.lblGrpT.AutoSize = True
        Me.lblGrpT.ForeColor = System.Drawing.Color.Black
        Me.lblGrpT.Location = New System.Drawing.Point(187, 58)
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
        Me.txtTitleToGrp.Location = New System.Drawing.Point(6, 54)
        Me.txtTitleToGrp.Name = "txtTitleToGrp"
        Me.txtTitleToGrp.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtTitleToGrp.Size = New System.Drawing.Size(124, 20)
        Me.txtTitleToGrp.TabIndex = 56
        '
        'txtToGrp
        '
        Me.txtToGrp.FlatComboStyle = Component_Library.PopupComboBox.styles.System
        Me.txtToGrp.ForeColor = System.Drawing.Color.DarkSeaGreen
        Me.txtToGrp.Location = New System.Drawing.Point(132, 53)
        Me.txtToGrp.MaskType = Component_Library.MaskTextBox.Type.Digit
        Me.txtToGrp.MaxLength = 3
        Me.txtToGrp.MoveWithEnter = False
        Me.txtToGrp.Name = "txtToGrp"
        Me.txtToGrp.ReadOnly = False
        Me.txtToGrp.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtToGrp.Size = New System.Drawing.Size(54, 23)
        Me.txtToGrp.TabIndex = 1
        '
        'txtAnbar
        '
        Me.txtAnbar.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtAnbar.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtAnbar.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.txtAnbar.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.txtAnbar.Location = New System.Drawing.Point(6, 20)
        Me.txtAnbar.Name = "txtAnbar"
        Me.txtAnbar.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtAnbar.Size = New System.Drawing.Size(124, 21)
        Me.txtAnbar.TabIndex = 57
        '
        'cmbAnbar
        '
        Me.cmbAnbar.FlatComboStyle = Component_Library.PopupComboBox.styles.System
        Me.cmbAnbar.ForeColor = System.Drawing.Color.DarkSeaGreen
        Me.cmbAnbar.Location = New System.Drawing.Point(132, 19)
        Me.cmbAnbar.MaskType = Component_Library.MaskTextBox.Type.Digit
        Me.cmbAnbar.MaxLength = 2
        Me.cmbAnbar.MoveWithEnter = False
        Me.cmbAnbar.Name = "cmbAnbar"
        Me.cmbAnbar.ReadOnly = False
        Me.cmbAnbar.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmbAnbar.Size = New System.Drawing.Size(54, 23)
        Me.cmbAnbar.TabIndex = 58
        '
        'Grp3
        '
        Me.Grp3.Controls.Add(Me.txtAnbar)
        Me.Grp3.Controls.Add(Me.cmbAnbar)
        Me.Grp3.Controls.Add(Me.lblKala)
        Me.Grp3.ForeColor = System.Drawing.Color.DarkGreen
        Me.Grp3.Location = New System.Drawing.Point(260, 185)
        Me.Grp3.Name = "Grp3"
        Me.Grp3.Size = New System.Drawing.Size(239, 50)
        Me.Grp3.TabIndex = 2
        Me.Grp3.TabStop = False
        Me.Grp3.Text = "انتخاب انبار"
        '
        'Grp4
        '
        Me.Grp4.Controls.Add(Me.txtMoshtari)
        Me.Grp4.Controls.Add(Me.cmbMoshtari)
        Me.Grp4.Controls.Add(Me.lblMoshtari)
        Me.Grp4.ForeColor = System.Drawing.Color.DarkGreen
        Me.Grp4.Location = New System.Drawing.Point(10, 7)
        Me.Grp4.Name = "Grp4"
        Me.Grp4.Size = New System.Drawing.Size(242, 50)
        Me.Grp4.TabIndex = 3
        Me.Grp4.TabStop = False
        Me.Grp4.Text = "انتخاب کالا"
        '
        'txtMoshtari
        '
        Me.txtMoshtari.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtMoshtari.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtMoshtari.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.txtMoshtari.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.txtMoshtari.Location = New System.Drawing.Point(6, 20)
        Me.txtMoshtari.Name = "txtMoshtari"
        Me.txtMoshtari.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtMoshtari.Size = New System.Drawing.Size(128, 21)
        Me.txtMoshtari.TabIndex = 57
        '
        'cmbMoshtari
        '
        Me.cmbMoshtari.FlatComboStyle = Component_Library.PopupComboBox.styles.System
        Me.cmbMoshtari.ForeColor = System.Drawing.Color.DarkSeaGreen
        Me.cmbMoshtari.Location = New System.Drawing.Point(136, 19)
        Me.cmbMoshtari.MaskType = Component_Library.MaskTextBox.Type.Digit
        Me.cmbMoshtari.MaxLength = 7
        Me.cmbMoshtari.MoveWithEnter = False
        Me.cmbMoshtari.Name = "cmbMoshtari"
        Me.cmbMoshtari.ReadOnly = False
        Me.cmbMoshtari.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmbMoshtari.Size = New System.Drawing.Size(58, 23)
        Me.cmbMoshtari.TabIndex = 58
        '
        'lblMoshtari
        '
        Me.lblMoshtari.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblMoshtari.AutoSize = True
        Me.lblMoshtari.ForeColor = System.Drawing.Color.Black
        Me.lblMoshtari.Location = New System.Drawing.Point(196, 25)
        Me.lblMoshtari.Name = "lblMoshtari"
        Me.lblMoshtari.Size = New System.Drawing.Size(26, 13)
        Me.lblMoshtari.TabIndex = 13
        Me.lblMoshtari.Text = "کالا:"
        '
        'Grp7
        '
        Me.Grp7.Controls.Add(Me.txtDateFrom)
        Me.Grp7.Controls.Add(Me.Label2)
        Me.Grp7.Controls.Add(Me.txtDateTo)
        Me.Grp7.Controls.Add(Me.Label5)
        Me.Grp7.ForeColor = System.Drawing.Color.DarkGreen
        Me.Grp7.Location = New System.Drawing.Point(8, 147)
        Me.Grp7.Name = "Grp7"
        Me.Grp7.Size = New System.Drawing.Size(244, 54)
        Me.Grp7.TabIndex = 5
        Me.Grp7.TabStop = False
        Me.Grp7.Text = "محدوده تاريخ"
        '
        'txtDateFrom
        '
        Me.txtDateFrom.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDateFrom.FlatComboStyle = Component_Library.PopupComboBox.styles.System
        Me.txtDateFrom.Location = New System.Drawing.Point(107, 22)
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
        Me.Label2.Location = New System.Drawing.Point(194, 27)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(42, 13)
        Me.Label2.TabIndex = 11
        Me.Label2.Text = "از تاريخ:"
        '
        'txtDateTo
        '
        Me.txtDateTo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDateTo.FlatComboStyle = Component_Library.PopupComboBox.styles.System
        Me.txtDateTo.Location = New System.Drawing.Point(-4, 22)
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
        Me.Label5.Location = New System.Drawing.Point(80, 27)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(17, 13)
        Me.Label5.TabIndex = 15
        Me.Label5.Text = "تا:"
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
        Me.Grp2.Location = New System.Drawing.Point(260, 97)
        Me.Grp2.Name = "Grp2"
        Me.Grp2.Size = New System.Drawing.Size(239, 85)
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
        Me.txtTitleFromPrsn.Location = New System.Drawing.Point(6, 24)
        Me.txtTitleFromPrsn.Name = "txtTitleFromPrsn"
        Me.txtTitleFromPrsn.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtTitleFromPrsn.Size = New System.Drawing.Size(121, 20)
        Me.txtTitleFromPrsn.TabIndex = 57
        '
        'txtFromPrsn
        '
        Me.txtFromPrsn.FlatComboStyle = Component_Library.PopupComboBox.styles.System
        Me.txtFromPrsn.ForeColor = System.Drawing.Color.DarkSeaGreen
        Me.txtFromPrsn.Location = New System.Drawing.Point(130, 23)
        Me.txtFromPrsn.MaskType = Component_Library.MaskTextBox.Type.Digit
        Me.txtFromPrsn.MaxLength = 7
        Me.txtFromPrsn.MoveWithEnter = False
        Me.txtFromPrsn.Name = "txtFromPrsn"
        Me.txtFromPrsn.ReadOnly = False
        Me.txtFromPrsn.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtFromPrsn.Size = New System.Drawing.Size(54, 23)
        Me.txtFromPrsn.TabIndex = 0
        '
        'lblF
        '
        Me.lblF.AutoSize = True
        Me.lblF.ForeColor = System.Drawing.Color.Black
        Me.lblF.Location = New System.Drawing.Point(185, 27)
        Me.lblF.Name = "lblF"
        Me.lblF.Size = New System.Drawing.Size(52, 13)
        Me.lblF.TabIndex = 11
        Me.lblF.Text = "از شخص:"
        '
        'lblT
        '
        Me.lblT.AutoSize = True
        Me.lblT.ForeColor = System.Drawing.Color.Black
        Me.lblT.Location = New System.Drawing.Point(185, 57)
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
        Me.txtTitleToPrsn.Location = New System.Drawing.Point(6, 53)
        Me.txtTitleToPrsn.Name = "txtTitleToPrsn"
        Me.txtTitleToPrsn.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtTitleToPrsn.Size = New System.Drawing.Size(121, 20)
        Me.txtTitleToPrsn.TabIndex = 56
        '
        'txtToPrsn
        '
        Me.txtToPrsn.FlatComboStyle = Component_Library.PopupComboBox.styles.System
        Me.txtToPrsn.ForeColor = System.Drawing.Color.DarkSeaGreen
        Me.txtToPrsn.Location = New System.Drawing.Point(130, 52)
        Me.txtToPrsn.MaskType = Component_Library.MaskTextBox.Type.Digit
        Me.txtToPrsn.MaxLength = 7
        Me.txtToPrsn.MoveWithEnter = False
        Me.txtToPrsn.Name = "txtToPrsn"
        Me.txtToPrsn.ReadOnly = False
        Me.txtToPrsn.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtToPrsn.Size = New System.Drawing.Size(54, 23)
        Me.txtToPrsn.TabIndex = 1
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txtTitleFromGrpKala)
        Me.GroupBox1.Controls.Add(Me.txtFromGrpKala)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.txtTitleToGrpKala)
        Me.GroupBox1.Controls.Add(Me.txtToGrpKala)
        Me.GroupBox1.ForeColor = System.Drawing.Color.DarkGreen
        Me.GroupBox1.Location = New System.Drawing.Point(8, 59)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(244, 86)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "محدوده گروه كالا"
        '
        'txtTitleFromGrpKala
        '
        Me.txtTitleFromGrpKala.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtTitleFromGrpKala.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtTitleFromGrpKala.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.txtTitleFromGrpKala.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.txtTitleFromGrpKala.Location = New System.Drawing.Point(6, 25)
        Me.txtTitleFromGrpKala.Name = "txtTitleFromGrpKala"
        Me.txtTitleFromGrpKala.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtTitleFromGrpKala.Size = New System.Drawing.Size(128, 20)
        Me.txtTitleFromGrpKala.TabIndex = 57
        '
        'txtFromGrpKala
        '
        Me.txtFromGrpKala.FlatComboStyle = Component_Library.PopupComboBox.styles.System
        Me.txtFromGrpKala.ForeColor = System.Drawing.Color.DarkSeaGreen
        Me.txtFromGrpKala.Location = New System.Drawing.Point(136, 24)
        Me.txtFromGrpKala.MaskType = Component_Library.MaskTextBox.Type.Digit
        Me.txtFromGrpKala.MaxLength = 3
        Me.txtFromGrpKala.MoveWithEnter = False
        Me.txtFromGrpKala.Name = "txtFromGrpKala"
        Me.txtFromGrpKala.ReadOnly = False
        Me.txtFromGrpKala.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtFromGrpKala.Size = New System.Drawing.Size(58, 23)
        Me.txtFromGrpKala.TabIndex = 0
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(196, 28)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(41, 13)
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "از گروه:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(196, 58)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(17, 13)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "تا:"
        '
        'txtTitleToGrpKala
        '
        Me.txtTitleToGrpKala.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtTitleToGrpKala.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtTitleToGrpKala.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.txtTitleToGrpKala.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.txtTitleToGrpKala.Location = New System.Drawing.Point(6, 54)
        Me.txtTitleToGrpKala.Name = "txtTitleToGrpKala"
        Me.txtTitleToGrpKala.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtTitleToGrpKala.Size = New System.Drawing.Size(128, 20)
        Me.txtTitleToGrpKala.TabIndex = 56
        '
        'txtToGrpKala
        '
        Me.txtToGrpKala.FlatComboStyle = Component_Library.PopupComboBox.styles.System
        Me.txtToGrpKala.ForeColor = System.Drawing.Color.DarkSeaGreen
        Me.txtToGrpKala.Location = New System.Drawing.Point(136, 53)
        Me.txtToGrpKala.MaskType = Component_Library.MaskTextBox.Type.Digit
        Me.txtToGrpKala.MaxLength = 3
        Me.txtToGrpKala.MoveWithEnter = False
        Me.txtToGrpKala.Name = "txtToGrpKala"
        Me.txtToGrpKala.ReadOnly = False
        Me.txtToGrpKala.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtToGrpKala.Size = New System.Drawing.Size(58, 23)
        Me.txtToGrpKala.TabIndex = 1
        '
        'rptfrmStrMISForoshPrsn
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 14)
        Me.ClientSize = New System.Drawing.Size(507, 244)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Grp7)
        Me.Controls.Add(Me.Grp4)
        Me.Controls.Add(Me.Grp3)
        Me.Controls.Add(Me.Grp1)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnReport)
        Me.Controls.Add(Me.Grp2)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "xFont", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Font = My.MySettings.Default.xFont
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "rptfrmStrMISForoshPrsn"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "وضعیت فروش اشخاص"
        Me.Grp1.ResumeLayout(False)
        Me.Grp1.PerformLayout()
        Me.Grp3.ResumeLayout(False)
        Me.Grp3.PerformLayout()
        Me.Grp4.ResumeLayout(False)
        Me.Grp4.PerformLayout()
        Me.Grp7.ResumeLayout(False)
        Me.Grp7.PerformLayout()
        Me.Grp2.ResumeLayout(False)
        Me.Grp2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents txtAnbar As System.Windows.Forms.Label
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
    Friend WithEvents Grp4 As System.Windows.Forms.GroupBox
    Friend WithEvents txtMoshtari As System.Windows.Forms.Label
    Friend WithEvents cmbMoshtari As Component_Library.PopupComboBox
    Friend WithEvents lblMoshtari As System.Windows.Forms.Label
    Friend WithEvents Grp7 As System.Windows.Forms.GroupBox
    Friend WithEvents txtDateFrom As Component_Library.PopupComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtDateTo As Component_Library.PopupComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Grp2 As System.Windows.Forms.GroupBox
    Friend WithEvents txtTitleFromPrsn As System.Windows.Forms.Label
    Friend WithEvents txtFromPrsn As Component_Library.PopupComboBox
    Friend WithEvents lblF As System.Windows.Forms.Label
    Friend WithEvents lblT As System.Windows.Forms.Label
    Friend WithEvents txtTitleToPrsn As System.Windows.Forms.Label
    Friend WithEvents txtToPrsn As Component_Library.PopupComboBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtTitleFromGrpKala As System.Windows.Forms.Label
    Friend WithEvents txtFromGrpKala As Component_Library.PopupComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtTitleToGrpKala As System.Windows.Forms.Label
    Friend WithEvents txtToGrpKala As Component_Library.PopupComboBox
End Class
