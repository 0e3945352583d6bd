<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptfrmStrMantagh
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
        Me.btnCancel = New Component_Library.MaskButton
        Me.btnReport = New Component_Library.MaskButton
        Me.GBGroup = New System.Windows.Forms.GroupBox
        Me.txtFromNameGrp = New System.Windows.Forms.Label
        Me.txtFromGrp = New Component_Library.PopupComboBox
        Me.txtToGrp = New Component_Library.PopupComboBox
        Me.txtToNameGrp = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.txtMoshtariName1 = New System.Windows.Forms.Label
        Me.txtMoshtari1 = New Component_Library.PopupComboBox
        Me.txtMoshtari2 = New Component_Library.PopupComboBox
        Me.txtMoshtariName2 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.GBVizitor = New System.Windows.Forms.GroupBox
        Me.txtVizitorNameTo = New System.Windows.Forms.Label
        Me.txtVizitorNameFrom = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtvizitorTo = New Component_Library.PopupComboBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtvizitorFrom = New Component_Library.PopupComboBox
        Me.RaBaVizitor = New System.Windows.Forms.RadioButton
        Me.RaBaGroup = New System.Windows.Forms.RadioButton
        Me.GBMantagh = New System.Windows.Forms.GroupBox
        Me.txtMantaghNameTo = New System.Windows.Forms.Label
        Me.txtMantaghNamFrom = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtMantaghto = New Component_Library.PopupComboBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtmantaghFrom = New Component_Library.PopupComboBox
        Me.RaBuMantagh = New System.Windows.Forms.RadioButton
        Me.GBFard = New System.Windows.Forms.GroupBox
        Me.RaBaFard = New System.Windows.Forms.RadioButton
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.txtAnbar = New System.Windows.Forms.Label
        Me.cmbAnbar = New Component_Library.PopupComboBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.cmbKindSanad = New Component_Library.CustomComboBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.grpGoroh = New System.Windows.Forms.GroupBox
        Me.txtDateFrom = New Component_Library.PopupComboBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.txtDateTo = New Component_Library.PopupComboBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.RaBaShowKala = New System.Windows.Forms.RadioButton
        Me.RaBaShowVizitor = New System.Windows.Forms.RadioButton
        Me.RaBaShowFard = New System.Windows.Forms.RadioButton
        Me.RaBaShowMantagh = New System.Windows.Forms.RadioButton
        Me.Label14 = New System.Windows.Forms.Label
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.RaBaDOk = New System.Windows.Forms.RadioButton
        Me.RaBaDNo = New System.Windows.Forms.RadioButton
        Me.Label15 = New System.Windows.Forms.Label
        Me.GBGroup.SuspendLayout()
        Me.GBVizitor.SuspendLayout()
        Me.GBMantagh.SuspendLayout()
        Me.GBFard.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.grpGoroh.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.btnCancel.Location = New System.Drawing.Point(503, 338)
        Me.btnCancel.MaskType = Component_Library.MaskButton.Type.Exit
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnCancel.SchemeColor = Component_Library.MaskButton.Scheme.Green
        Me.btnCancel.Size = New System.Drawing.Size(77, 21)
        Me.btnCancel.TabIndex = 63
        Me.btnCancel.Text = "انصراف"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'btnReport
        '
        Me.btnReport.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnReport.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnReport.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.btnReport.Location = New System.Drawing.Point(586, 338)
        Me.btnReport.MaskType = Component_Library.MaskButton.Type.Report
        Me.btnReport.Name = "btnReport"
        Me.btnReport.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnReport.SchemeColor = Component_Library.MaskButton.Scheme.Green
        Me.btnReport.Size = New System.Drawing.Size(77, 21)
        Me.btnReport.TabIndex = 62
        Me.btnReport.Text = "گزارش"
        Me.btnReport.UseVisualStyleBackColor = False
        '
        'GBGroup
        '
        Me.GBGroup.Controls.Add(Me.txtFromNameGrp)
        Me.GBGroup.Controls.Add(Me.txtFromGrp)
        Me.GBGroup.Controls.Add(Me.txtToGrp)
        Me.GBGroup.Controls.Add(Me.txtToNameGrp)
        Me.GBGroup.Controls.Add(Me.Label16)
        Me.GBGroup.Controls.Add(Me.Label17)
        Me.GBGroup.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GBGroup.Location = New System.Drawing.Point(340, 250)
        Me.GBGroup.Name = "GBGroup"
        Me.GBGroup.Size = New System.Drawing.Size(326, 76)
        Me.GBGroup.TabIndex = 6
        Me.GBGroup.TabStop = False
        Me.GBGroup.Text = "     "
        '
        'txtFromNameGrp
        '
        Me.txtFromNameGrp.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtFromNameGrp.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtFromNameGrp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtFromNameGrp.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.txtFromNameGrp.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.txtFromNameGrp.Location = New System.Drawing.Point(7, 22)
        Me.txtFromNameGrp.Name = "txtFromNameGrp"
        Me.txtFromNameGrp.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtFromNameGrp.Size = New System.Drawing.Size(196, 19)
        Me.txtFromNameGrp.TabIndex = 63
        '
        'txtFromGrp
        '
        Me.txtFromGrp.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtFromGrp.FlatComboStyle = Component_Library.PopupComboBox.styles.Office
        Me.txtFromGrp.ForeColor = System.Drawing.Color.DarkSeaGreen
        Me.txtFromGrp.Location = New System.Drawing.Point(207, 20)
        Me.txtFromGrp.MaskType = Component_Library.MaskTextBox.Type.None
        Me.txtFromGrp.MaxLength = 3
        Me.txtFromGrp.MoveWithEnter = False
        Me.txtFromGrp.Name = "txtFromGrp"
        Me.txtFromGrp.ReadOnly = False
        Me.txtFromGrp.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtFromGrp.Size = New System.Drawing.Size(61, 23)
        Me.txtFromGrp.TabIndex = 0
        '
        'txtToGrp
        '
        Me.txtToGrp.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtToGrp.FlatComboStyle = Component_Library.PopupComboBox.styles.Office
        Me.txtToGrp.ForeColor = System.Drawing.Color.DarkSeaGreen
        Me.txtToGrp.Location = New System.Drawing.Point(207, 45)
        Me.txtToGrp.MaskType = Component_Library.MaskTextBox.Type.None
        Me.txtToGrp.MaxLength = 3
        Me.txtToGrp.MoveWithEnter = False
        Me.txtToGrp.Name = "txtToGrp"
        Me.txtToGrp.ReadOnly = False
        Me.txtToGrp.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtToGrp.Size = New System.Drawing.Size(61, 23)
        Me.txtToGrp.TabIndex = 1
        '
        'txtToNameGrp
        '
        Me.txtToNameGrp.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtToNameGrp.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtToNameGrp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtToNameGrp.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.txtToNameGrp.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.txtToNameGrp.Location = New System.Drawing.Point(7, 46)
        Me.txtToNameGrp.Name = "txtToNameGrp"
        Me.txtToNameGrp.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtToNameGrp.Size = New System.Drawing.Size(196, 19)
        Me.txtToNameGrp.TabIndex = 62
        '
        'Label16
        '
        Me.Label16.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label16.AutoSize = True
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(271, 24)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(36, 13)
        Me.Label16.TabIndex = 60
        Me.Label16.Text = "از کالا:"
        '
        'Label17
        '
        Me.Label17.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label17.AutoSize = True
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(271, 48)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(35, 13)
        Me.Label17.TabIndex = 61
        Me.Label17.Text = "تا کالا:"
        '
        'txtMoshtariName1
        '
        Me.txtMoshtariName1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMoshtariName1.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtMoshtariName1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtMoshtariName1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.txtMoshtariName1.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.txtMoshtariName1.Location = New System.Drawing.Point(7, 21)
        Me.txtMoshtariName1.Name = "txtMoshtariName1"
        Me.txtMoshtariName1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtMoshtariName1.Size = New System.Drawing.Size(196, 19)
        Me.txtMoshtariName1.TabIndex = 69
        '
        'txtMoshtari1
        '
        Me.txtMoshtari1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMoshtari1.FlatComboStyle = Component_Library.PopupComboBox.styles.Office
        Me.txtMoshtari1.ForeColor = System.Drawing.Color.DarkSeaGreen
        Me.txtMoshtari1.Location = New System.Drawing.Point(207, 20)
        Me.txtMoshtari1.MaskType = Component_Library.MaskTextBox.Type.None
        Me.txtMoshtari1.MaxLength = 6
        Me.txtMoshtari1.MoveWithEnter = False
        Me.txtMoshtari1.Name = "txtMoshtari1"
        Me.txtMoshtari1.ReadOnly = False
        Me.txtMoshtari1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtMoshtari1.Size = New System.Drawing.Size(61, 23)
        Me.txtMoshtari1.TabIndex = 2
        '
        'txtMoshtari2
        '
        Me.txtMoshtari2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMoshtari2.FlatComboStyle = Component_Library.PopupComboBox.styles.Office
        Me.txtMoshtari2.ForeColor = System.Drawing.Color.DarkSeaGreen
        Me.txtMoshtari2.Location = New System.Drawing.Point(207, 44)
        Me.txtMoshtari2.MaskType = Component_Library.MaskTextBox.Type.None
        Me.txtMoshtari2.MaxLength = 6
        Me.txtMoshtari2.MoveWithEnter = False
        Me.txtMoshtari2.Name = "txtMoshtari2"
        Me.txtMoshtari2.ReadOnly = False
        Me.txtMoshtari2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtMoshtari2.Size = New System.Drawing.Size(61, 23)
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
        Me.txtMoshtariName2.Location = New System.Drawing.Point(7, 45)
        Me.txtMoshtariName2.Name = "txtMoshtariName2"
        Me.txtMoshtariName2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtMoshtariName2.Size = New System.Drawing.Size(196, 18)
        Me.txtMoshtariName2.TabIndex = 68
        '
        'Label12
        '
        Me.Label12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label12.AutoSize = True
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(271, 23)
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
        Me.Label13.Location = New System.Drawing.Point(271, 47)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(51, 13)
        Me.Label13.TabIndex = 67
        Me.Label13.Text = "تا شخص:"
        '
        'GBVizitor
        '
        Me.GBVizitor.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GBVizitor.Controls.Add(Me.txtVizitorNameTo)
        Me.GBVizitor.Controls.Add(Me.txtVizitorNameFrom)
        Me.GBVizitor.Controls.Add(Me.Label1)
        Me.GBVizitor.Controls.Add(Me.txtvizitorTo)
        Me.GBVizitor.Controls.Add(Me.Label6)
        Me.GBVizitor.Controls.Add(Me.txtvizitorFrom)
        Me.GBVizitor.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GBVizitor.Location = New System.Drawing.Point(340, 167)
        Me.GBVizitor.Name = "GBVizitor"
        Me.GBVizitor.Size = New System.Drawing.Size(326, 70)
        Me.GBVizitor.TabIndex = 64
        Me.GBVizitor.TabStop = False
        Me.GBVizitor.Text = "      "
        '
        'txtVizitorNameTo
        '
        Me.txtVizitorNameTo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtVizitorNameTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtVizitorNameTo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtVizitorNameTo.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.txtVizitorNameTo.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.txtVizitorNameTo.Location = New System.Drawing.Point(7, 43)
        Me.txtVizitorNameTo.Name = "txtVizitorNameTo"
        Me.txtVizitorNameTo.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtVizitorNameTo.Size = New System.Drawing.Size(185, 19)
        Me.txtVizitorNameTo.TabIndex = 60
        '
        'txtVizitorNameFrom
        '
        Me.txtVizitorNameFrom.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtVizitorNameFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtVizitorNameFrom.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtVizitorNameFrom.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.txtVizitorNameFrom.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.txtVizitorNameFrom.Location = New System.Drawing.Point(7, 17)
        Me.txtVizitorNameFrom.Name = "txtVizitorNameFrom"
        Me.txtVizitorNameFrom.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtVizitorNameFrom.Size = New System.Drawing.Size(185, 19)
        Me.txtVizitorNameFrom.TabIndex = 60
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(260, 48)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(49, 13)
        Me.Label1.TabIndex = 20
        Me.Label1.Text = "تا ویزیتور:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtvizitorTo
        '
        Me.txtvizitorTo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtvizitorTo.FlatComboStyle = Component_Library.PopupComboBox.styles.Office
        Me.txtvizitorTo.Location = New System.Drawing.Point(196, 43)
        Me.txtvizitorTo.MaskType = Component_Library.MaskTextBox.Type.None
        Me.txtvizitorTo.MaxLength = 32767
        Me.txtvizitorTo.MoveWithEnter = False
        Me.txtvizitorTo.Name = "txtvizitorTo"
        Me.txtvizitorTo.ReadOnly = False
        Me.txtvizitorTo.Size = New System.Drawing.Size(61, 23)
        Me.txtvizitorTo.TabIndex = 3
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(260, 22)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(50, 13)
        Me.Label6.TabIndex = 20
        Me.Label6.Text = "از ویزیتور:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtvizitorFrom
        '
        Me.txtvizitorFrom.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtvizitorFrom.FlatComboStyle = Component_Library.PopupComboBox.styles.Office
        Me.txtvizitorFrom.Location = New System.Drawing.Point(196, 17)
        Me.txtvizitorFrom.MaskType = Component_Library.MaskTextBox.Type.None
        Me.txtvizitorFrom.MaxLength = 32767
        Me.txtvizitorFrom.MoveWithEnter = False
        Me.txtvizitorFrom.Name = "txtvizitorFrom"
        Me.txtvizitorFrom.ReadOnly = False
        Me.txtvizitorFrom.Size = New System.Drawing.Size(61, 23)
        Me.txtvizitorFrom.TabIndex = 3
        '
        'RaBaVizitor
        '
        Me.RaBaVizitor.AutoSize = True
        Me.RaBaVizitor.Location = New System.Drawing.Point(608, 167)
        Me.RaBaVizitor.Name = "RaBaVizitor"
        Me.RaBaVizitor.Size = New System.Drawing.Size(54, 17)
        Me.RaBaVizitor.TabIndex = 65
        Me.RaBaVizitor.Text = "ویزیتور"
        Me.RaBaVizitor.UseVisualStyleBackColor = True
        '
        'RaBaGroup
        '
        Me.RaBaGroup.AutoSize = True
        Me.RaBaGroup.Location = New System.Drawing.Point(577, 250)
        Me.RaBaGroup.Name = "RaBaGroup"
        Me.RaBaGroup.Size = New System.Drawing.Size(80, 17)
        Me.RaBaGroup.TabIndex = 70
        Me.RaBaGroup.Text = "اطلاعات کالا"
        Me.RaBaGroup.UseVisualStyleBackColor = True
        '
        'GBMantagh
        '
        Me.GBMantagh.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GBMantagh.Controls.Add(Me.txtMantaghNameTo)
        Me.GBMantagh.Controls.Add(Me.txtMantaghNamFrom)
        Me.GBMantagh.Controls.Add(Me.Label5)
        Me.GBMantagh.Controls.Add(Me.txtMantaghto)
        Me.GBMantagh.Controls.Add(Me.Label7)
        Me.GBMantagh.Controls.Add(Me.txtmantaghFrom)
        Me.GBMantagh.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GBMantagh.Location = New System.Drawing.Point(340, 13)
        Me.GBMantagh.Name = "GBMantagh"
        Me.GBMantagh.Size = New System.Drawing.Size(326, 70)
        Me.GBMantagh.TabIndex = 65
        Me.GBMantagh.TabStop = False
        '
        'txtMantaghNameTo
        '
        Me.txtMantaghNameTo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMantaghNameTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtMantaghNameTo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtMantaghNameTo.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.txtMantaghNameTo.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.txtMantaghNameTo.Location = New System.Drawing.Point(7, 41)
        Me.txtMantaghNameTo.Name = "txtMantaghNameTo"
        Me.txtMantaghNameTo.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtMantaghNameTo.Size = New System.Drawing.Size(185, 19)
        Me.txtMantaghNameTo.TabIndex = 60
        '
        'txtMantaghNamFrom
        '
        Me.txtMantaghNamFrom.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMantaghNamFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtMantaghNamFrom.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtMantaghNamFrom.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.txtMantaghNamFrom.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.txtMantaghNamFrom.Location = New System.Drawing.Point(7, 15)
        Me.txtMantaghNamFrom.Name = "txtMantaghNamFrom"
        Me.txtMantaghNamFrom.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtMantaghNamFrom.Size = New System.Drawing.Size(185, 19)
        Me.txtMantaghNamFrom.TabIndex = 60
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(260, 46)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(64, 13)
        Me.Label5.TabIndex = 20
        Me.Label5.Text = "تا کد منطقه:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtMantaghto
        '
        Me.txtMantaghto.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMantaghto.FlatComboStyle = Component_Library.PopupComboBox.styles.Office
        Me.txtMantaghto.Location = New System.Drawing.Point(196, 41)
        Me.txtMantaghto.MaskType = Component_Library.MaskTextBox.Type.None
        Me.txtMantaghto.MaxLength = 32767
        Me.txtMantaghto.MoveWithEnter = False
        Me.txtMantaghto.Name = "txtMantaghto"
        Me.txtMantaghto.ReadOnly = False
        Me.txtMantaghto.Size = New System.Drawing.Size(61, 23)
        Me.txtMantaghto.TabIndex = 3
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(260, 20)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(65, 13)
        Me.Label7.TabIndex = 20
        Me.Label7.Text = "از کد منطقه:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtmantaghFrom
        '
        Me.txtmantaghFrom.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtmantaghFrom.FlatComboStyle = Component_Library.PopupComboBox.styles.Office
        Me.txtmantaghFrom.Location = New System.Drawing.Point(196, 15)
        Me.txtmantaghFrom.MaskType = Component_Library.MaskTextBox.Type.None
        Me.txtmantaghFrom.MaxLength = 32767
        Me.txtmantaghFrom.MoveWithEnter = False
        Me.txtmantaghFrom.Name = "txtmantaghFrom"
        Me.txtmantaghFrom.ReadOnly = False
        Me.txtmantaghFrom.Size = New System.Drawing.Size(61, 23)
        Me.txtmantaghFrom.TabIndex = 3
        '
        'RaBuMantagh
        '
        Me.RaBuMantagh.AutoSize = True
        Me.RaBuMantagh.Checked = True
        Me.RaBuMantagh.Location = New System.Drawing.Point(607, 12)
        Me.RaBuMantagh.Name = "RaBuMantagh"
        Me.RaBuMantagh.Size = New System.Drawing.Size(55, 17)
        Me.RaBuMantagh.TabIndex = 65
        Me.RaBuMantagh.TabStop = True
        Me.RaBuMantagh.Text = "منطقه"
        Me.RaBuMantagh.UseVisualStyleBackColor = True
        '
        'GBFard
        '
        Me.GBFard.Controls.Add(Me.txtMoshtari1)
        Me.GBFard.Controls.Add(Me.txtMoshtariName1)
        Me.GBFard.Controls.Add(Me.Label13)
        Me.GBFard.Controls.Add(Me.Label12)
        Me.GBFard.Controls.Add(Me.txtMoshtari2)
        Me.GBFard.Controls.Add(Me.txtMoshtariName2)
        Me.GBFard.Location = New System.Drawing.Point(340, 87)
        Me.GBFard.Name = "GBFard"
        Me.GBFard.Size = New System.Drawing.Size(326, 81)
        Me.GBFard.TabIndex = 66
        Me.GBFard.TabStop = False
        Me.GBFard.Text = "     "
        '
        'RaBaFard
        '
        Me.RaBaFard.AutoSize = True
        Me.RaBaFard.Location = New System.Drawing.Point(560, 87)
        Me.RaBaFard.Name = "RaBaFard"
        Me.RaBaFard.Size = New System.Drawing.Size(102, 17)
        Me.RaBaFard.TabIndex = 71
        Me.RaBaFard.Text = "اطلاعات اشخاص"
        Me.RaBaFard.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.Controls.Add(Me.txtAnbar)
        Me.GroupBox3.Controls.Add(Me.cmbAnbar)
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.Location = New System.Drawing.Point(3, 268)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(332, 58)
        Me.GroupBox3.TabIndex = 67
        Me.GroupBox3.TabStop = False
        '
        'txtAnbar
        '
        Me.txtAnbar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAnbar.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtAnbar.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtAnbar.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.txtAnbar.ForeColor = System.Drawing.Color.Black
        Me.txtAnbar.Location = New System.Drawing.Point(13, 22)
        Me.txtAnbar.Name = "txtAnbar"
        Me.txtAnbar.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtAnbar.Size = New System.Drawing.Size(196, 18)
        Me.txtAnbar.TabIndex = 65
        '
        'cmbAnbar
        '
        Me.cmbAnbar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbAnbar.FlatComboStyle = Component_Library.PopupComboBox.styles.Office
        Me.cmbAnbar.Location = New System.Drawing.Point(213, 20)
        Me.cmbAnbar.MaskType = Component_Library.MaskTextBox.Type.None
        Me.cmbAnbar.MaxLength = 2
        Me.cmbAnbar.MoveWithEnter = False
        Me.cmbAnbar.Name = "cmbAnbar"
        Me.cmbAnbar.ReadOnly = False
        Me.cmbAnbar.Size = New System.Drawing.Size(61, 23)
        Me.cmbAnbar.TabIndex = 1
        Me.cmbAnbar.Tag = "0"
        '
        'Label8
        '
        Me.Label8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.AutoSize = True
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(277, 24)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(28, 13)
        Me.Label8.TabIndex = 15
        Me.Label8.Text = "انبار:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'cmbKindSanad
        '
        Me.cmbKindSanad.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbKindSanad.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbKindSanad.FlatComboStyle = Component_Library.CustomComboBox.styles.Simple
        Me.cmbKindSanad.Items.AddRange(New Object() {"همه اسناد", "فاكتور خريد", "انتقال كالا(رسيده) ", "حواله تعديل اضافه انبار", "قبض برگشت مصرف كالا", "رسید تولید", "مرجوع فاكتور فروش", "رسید انبار", "فاكتور فروش", "انتقال كالا (ارسالي)", "حواله تعديل كسر انبار ", "حواله مصرف كالا", "مرجوع فاكتور خريد", "فروش امانی", "حواله انبار", "پيش فاكتور فروش", "سفارش خرید"})
        Me.cmbKindSanad.Location = New System.Drawing.Point(126, 23)
        Me.cmbKindSanad.Name = "cmbKindSanad"
        Me.cmbKindSanad.Size = New System.Drawing.Size(125, 21)
        Me.cmbKindSanad.TabIndex = 68
        '
        'Label9
        '
        Me.Label9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label9.AutoSize = True
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(257, 25)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(70, 13)
        Me.Label9.TabIndex = 69
        Me.Label9.Text = "نوع سند انبار:"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'grpGoroh
        '
        Me.grpGoroh.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpGoroh.Controls.Add(Me.txtDateFrom)
        Me.grpGoroh.Controls.Add(Me.Label10)
        Me.grpGoroh.Controls.Add(Me.txtDateTo)
        Me.grpGoroh.Controls.Add(Me.Label11)
        Me.grpGoroh.ForeColor = System.Drawing.Color.DarkGreen
        Me.grpGoroh.Location = New System.Drawing.Point(3, 211)
        Me.grpGoroh.Name = "grpGoroh"
        Me.grpGoroh.Size = New System.Drawing.Size(327, 54)
        Me.grpGoroh.TabIndex = 70
        Me.grpGoroh.TabStop = False
        Me.grpGoroh.Text = "محدوده تاريخ"
        '
        'txtDateFrom
        '
        Me.txtDateFrom.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDateFrom.FlatComboStyle = Component_Library.PopupComboBox.styles.Office
        Me.txtDateFrom.Location = New System.Drawing.Point(162, 20)
        Me.txtDateFrom.MaskType = Component_Library.MaskTextBox.Type.LongDate
        Me.txtDateFrom.MaxLength = 6
        Me.txtDateFrom.MoveWithEnter = False
        Me.txtDateFrom.Name = "txtDateFrom"
        Me.txtDateFrom.ReadOnly = False
        Me.txtDateFrom.Size = New System.Drawing.Size(80, 23)
        Me.txtDateFrom.TabIndex = 0
        '
        'Label10
        '
        Me.Label10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label10.AutoSize = True
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(251, 22)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(42, 13)
        Me.Label10.TabIndex = 11
        Me.Label10.Text = "از تاريخ:"
        '
        'txtDateTo
        '
        Me.txtDateTo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDateTo.FlatComboStyle = Component_Library.PopupComboBox.styles.Office
        Me.txtDateTo.Location = New System.Drawing.Point(20, 22)
        Me.txtDateTo.MaskType = Component_Library.MaskTextBox.Type.LongDate
        Me.txtDateTo.MaxLength = 6
        Me.txtDateTo.MoveWithEnter = False
        Me.txtDateTo.Name = "txtDateTo"
        Me.txtDateTo.ReadOnly = False
        Me.txtDateTo.Size = New System.Drawing.Size(80, 23)
        Me.txtDateTo.TabIndex = 1
        '
        'Label11
        '
        Me.Label11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label11.AutoSize = True
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(113, 26)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(41, 13)
        Me.Label11.TabIndex = 15
        Me.Label11.Text = "تا تاريخ:"
        '
        'GroupBox4
        '
        Me.GroupBox4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox4.Controls.Add(Me.RaBaShowKala)
        Me.GroupBox4.Controls.Add(Me.RaBaShowVizitor)
        Me.GroupBox4.Controls.Add(Me.RaBaShowFard)
        Me.GroupBox4.Controls.Add(Me.RaBaShowMantagh)
        Me.GroupBox4.Controls.Add(Me.Label14)
        Me.GroupBox4.Location = New System.Drawing.Point(3, 51)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(327, 70)
        Me.GroupBox4.TabIndex = 71
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "نوع نمایش بر اساس"
        '
        'RaBaShowKala
        '
        Me.RaBaShowKala.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RaBaShowKala.AutoSize = True
        Me.RaBaShowKala.Location = New System.Drawing.Point(7, 33)
        Me.RaBaShowKala.Name = "RaBaShowKala"
        Me.RaBaShowKala.Size = New System.Drawing.Size(40, 17)
        Me.RaBaShowKala.TabIndex = 16
        Me.RaBaShowKala.Text = "کالا"
        Me.RaBaShowKala.UseVisualStyleBackColor = True
        '
        'RaBaShowVizitor
        '
        Me.RaBaShowVizitor.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RaBaShowVizitor.AutoSize = True
        Me.RaBaShowVizitor.Location = New System.Drawing.Point(76, 33)
        Me.RaBaShowVizitor.Name = "RaBaShowVizitor"
        Me.RaBaShowVizitor.Size = New System.Drawing.Size(54, 17)
        Me.RaBaShowVizitor.TabIndex = 16
        Me.RaBaShowVizitor.Text = "ویزیتور"
        Me.RaBaShowVizitor.UseVisualStyleBackColor = True
        '
        'RaBaShowFard
        '
        Me.RaBaShowFard.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RaBaShowFard.AutoSize = True
        Me.RaBaShowFard.Location = New System.Drawing.Point(168, 33)
        Me.RaBaShowFard.Name = "RaBaShowFard"
        Me.RaBaShowFard.Size = New System.Drawing.Size(56, 17)
        Me.RaBaShowFard.TabIndex = 16
        Me.RaBaShowFard.Text = "شخص"
        Me.RaBaShowFard.UseVisualStyleBackColor = True
        '
        'RaBaShowMantagh
        '
        Me.RaBaShowMantagh.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RaBaShowMantagh.AutoSize = True
        Me.RaBaShowMantagh.Checked = True
        Me.RaBaShowMantagh.Location = New System.Drawing.Point(257, 33)
        Me.RaBaShowMantagh.Name = "RaBaShowMantagh"
        Me.RaBaShowMantagh.Size = New System.Drawing.Size(55, 17)
        Me.RaBaShowMantagh.TabIndex = 16
        Me.RaBaShowMantagh.TabStop = True
        Me.RaBaShowMantagh.Text = "منطقه"
        Me.RaBaShowMantagh.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label14.AutoSize = True
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(258, 27)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(0, 13)
        Me.Label14.TabIndex = 15
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'GroupBox7
        '
        Me.GroupBox7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox7.Controls.Add(Me.RaBaDOk)
        Me.GroupBox7.Controls.Add(Me.RaBaDNo)
        Me.GroupBox7.Controls.Add(Me.Label15)
        Me.GroupBox7.Location = New System.Drawing.Point(3, 128)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(327, 75)
        Me.GroupBox7.TabIndex = 72
        Me.GroupBox7.TabStop = False
        '
        'RaBaDOk
        '
        Me.RaBaDOk.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RaBaDOk.AutoSize = True
        Me.RaBaDOk.Location = New System.Drawing.Point(48, 31)
        Me.RaBaDOk.Name = "RaBaDOk"
        Me.RaBaDOk.Size = New System.Drawing.Size(64, 17)
        Me.RaBaDOk.TabIndex = 16
        Me.RaBaDOk.Text = "با نمایش"
        Me.RaBaDOk.UseVisualStyleBackColor = True
        '
        'RaBaDNo
        '
        Me.RaBaDNo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RaBaDNo.AutoSize = True
        Me.RaBaDNo.Checked = True
        Me.RaBaDNo.Location = New System.Drawing.Point(136, 31)
        Me.RaBaDNo.Name = "RaBaDNo"
        Me.RaBaDNo.Size = New System.Drawing.Size(79, 17)
        Me.RaBaDNo.TabIndex = 16
        Me.RaBaDNo.TabStop = True
        Me.RaBaDNo.Text = "بدون نمایش"
        Me.RaBaDNo.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label15.AutoSize = True
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(253, 33)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(70, 13)
        Me.Label15.TabIndex = 15
        Me.Label15.Text = "نمایش اسناد:"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'rptfrmStrMantagh
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 14)
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(673, 372)
        Me.Controls.Add(Me.RaBaFard)
        Me.Controls.Add(Me.RaBaGroup)
        Me.Controls.Add(Me.RaBaVizitor)
        Me.Controls.Add(Me.RaBuMantagh)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.grpGoroh)
        Me.Controls.Add(Me.cmbKindSanad)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GBFard)
        Me.Controls.Add(Me.GBMantagh)
        Me.Controls.Add(Me.GBVizitor)
        Me.Controls.Add(Me.GBGroup)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnReport)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "xFont", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Font = My.MySettings.Default.xFont
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "rptfrmStrMantagh"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "گزارش بر اساس منطقه"
        Me.GBGroup.ResumeLayout(False)
        Me.GBGroup.PerformLayout()
        Me.GBVizitor.ResumeLayout(False)
        Me.GBVizitor.PerformLayout()
        Me.GBMantagh.ResumeLayout(False)
        Me.GBMantagh.PerformLayout()
        Me.GBFard.ResumeLayout(False)
        Me.GBFard.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.grpGoroh.ResumeLayout(False)
        Me.grpGoroh.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnCancel As Component_Library.MaskButton
    Friend WithEvents btnReport As Component_Library.MaskButton
    Friend WithEvents GBGroup As System.Windows.Forms.GroupBox
    Friend WithEvents txtMoshtariName1 As System.Windows.Forms.Label
    Friend WithEvents txtMoshtari1 As Component_Library.PopupComboBox
    Friend WithEvents txtMoshtari2 As Component_Library.PopupComboBox
    Friend WithEvents txtMoshtariName2 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtFromNameGrp As System.Windows.Forms.Label
    Friend WithEvents txtFromGrp As Component_Library.PopupComboBox
    Friend WithEvents txtToGrp As Component_Library.PopupComboBox
    Friend WithEvents txtToNameGrp As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents GBVizitor As System.Windows.Forms.GroupBox
    Friend WithEvents txtVizitorNameTo As System.Windows.Forms.Label
    Friend WithEvents txtVizitorNameFrom As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtvizitorTo As Component_Library.PopupComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtvizitorFrom As Component_Library.PopupComboBox
    Friend WithEvents RaBaGroup As System.Windows.Forms.RadioButton
    Friend WithEvents RaBaVizitor As System.Windows.Forms.RadioButton
    Friend WithEvents GBMantagh As System.Windows.Forms.GroupBox
    Friend WithEvents RaBuMantagh As System.Windows.Forms.RadioButton
    Friend WithEvents txtMantaghNameTo As System.Windows.Forms.Label
    Friend WithEvents txtMantaghNamFrom As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtMantaghto As Component_Library.PopupComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtmantaghFrom As Component_Library.PopupComboBox
    Friend WithEvents GBFard As System.Windows.Forms.GroupBox
    Friend WithEvents RaBaFard As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents txtAnbar As System.Windows.Forms.Label
    Friend WithEvents cmbAnbar As Component_Library.PopupComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents cmbKindSanad As Component_Library.CustomComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents grpGoroh As System.Windows.Forms.GroupBox
    Friend WithEvents txtDateFrom As Component_Library.PopupComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtDateTo As Component_Library.PopupComboBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents RaBaShowKala As System.Windows.Forms.RadioButton
    Friend WithEvents RaBaShowVizitor As System.Windows.Forms.RadioButton
    Friend WithEvents RaBaShowFard As System.Windows.Forms.RadioButton
    Friend WithEvents RaBaShowMantagh As System.Windows.Forms.RadioButton
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents RaBaDOk As System.Windows.Forms.RadioButton
    Friend WithEvents RaBaDNo As System.Windows.Forms.RadioButton
    Friend WithEvents Label15 As System.Windows.Forms.Label

End Class
