<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dlgMojodiKala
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
        Me.grpInf = New System.Windows.Forms.GroupBox
        Me.txtAdress = New Component_Library.MaskTextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.cmbtp2Anbar = New Component_Library.PopupComboBox
        Me.txttp2NameAnbar = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.txtName = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtCode = New Component_Library.PopupComboBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.txtArzesh = New Component_Library.MaskTextBox
        Me.txtSefaresh = New Component_Library.MaskTextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.lblvahed = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtMoj = New Component_Library.MaskTextBox
        Me.pnlVahed2 = New System.Windows.Forms.Panel
        Me.txtMojKoli = New Component_Library.MaskTextBox
        Me.txtZarib = New System.Windows.Forms.Label
        Me.lblMojkoli = New System.Windows.Forms.Label
        Me.txtVahedKoli = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.btnCancel = New Component_Library.MaskButton
        Me.btnOK = New Component_Library.MaskButton
        Me.grpInf.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.pnlVahed2.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpInf
        '
        Me.grpInf.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpInf.Controls.Add(Me.txtAdress)
        Me.grpInf.Controls.Add(Me.Label14)
        Me.grpInf.Controls.Add(Me.Panel2)
        Me.grpInf.Controls.Add(Me.Panel1)
        Me.grpInf.Controls.Add(Me.pnlVahed2)
        Me.grpInf.ForeColor = System.Drawing.Color.ForestGreen
        Me.grpInf.Location = New System.Drawing.Point(11, 7)
        Me.grpInf.Name = "grpInf"
        Me.grpInf.Size = New System.Drawing.Size(541, 208)
        Me.grpInf.TabIndex = 1
        Me.grpInf.TabStop = False
        Me.grpInf.Text = "مشخصات موجودي كالا"
        '
        'txtAdress
        '
        Me.txtAdress.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAdress.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAdress.FlatComboStyle = Component_Library.MaskTextBox.styles.Flat
        Me.txtAdress.Location = New System.Drawing.Point(15, 177)
        Me.txtAdress.MaskType = Component_Library.MaskTextBox.Type.None
        Me.txtAdress.MaxFixLength = 0
        Me.txtAdress.MaxFloatLength = 0
        Me.txtAdress.MaxLength = 30
        Me.txtAdress.MaxValue = Nothing
        Me.txtAdress.MinValue = Nothing
        Me.txtAdress.MoveWithEnter = False
        Me.txtAdress.Name = "txtAdress"
        Me.txtAdress.Size = New System.Drawing.Size(402, 21)
        Me.txtAdress.TabIndex = 36
        '
        'Label14
        '
        Me.Label14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label14.AutoSize = True
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(420, 180)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(68, 13)
        Me.Label14.TabIndex = 37
        Me.Label14.Text = "آدرس در انبار:"
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel2.Controls.Add(Me.cmbtp2Anbar)
        Me.Panel2.Controls.Add(Me.txttp2NameAnbar)
        Me.Panel2.Controls.Add(Me.Label13)
        Me.Panel2.Controls.Add(Me.txtName)
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Controls.Add(Me.txtCode)
        Me.Panel2.Location = New System.Drawing.Point(238, 19)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(295, 80)
        Me.Panel2.TabIndex = 0
        '
        'cmbtp2Anbar
        '
        Me.cmbtp2Anbar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbtp2Anbar.FlatComboStyle = Component_Library.PopupComboBox.styles.Flat
        Me.cmbtp2Anbar.Location = New System.Drawing.Point(156, 22)
        Me.cmbtp2Anbar.MaskType = Component_Library.MaskTextBox.Type.Digit
        Me.cmbtp2Anbar.MaxLength = 2
        Me.cmbtp2Anbar.MoveWithEnter = False
        Me.cmbtp2Anbar.Name = "cmbtp2Anbar"
        Me.cmbtp2Anbar.ReadOnly = False
        Me.cmbtp2Anbar.Size = New System.Drawing.Size(82, 23)
        Me.cmbtp2Anbar.TabIndex = 0
        '
        'txttp2NameAnbar
        '
        Me.txttp2NameAnbar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txttp2NameAnbar.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txttp2NameAnbar.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txttp2NameAnbar.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.txttp2NameAnbar.Location = New System.Drawing.Point(3, 23)
        Me.txttp2NameAnbar.Name = "txttp2NameAnbar"
        Me.txttp2NameAnbar.Size = New System.Drawing.Size(150, 20)
        Me.txttp2NameAnbar.TabIndex = 38
        '
        'Label13
        '
        Me.Label13.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label13.AutoSize = True
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(241, 27)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(42, 13)
        Me.Label13.TabIndex = 36
        Me.Label13.Text = "كد انبار:"
        '
        'txtName
        '
        Me.txtName.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtName.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtName.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtName.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.txtName.ForeColor = System.Drawing.Color.Black
        Me.txtName.Location = New System.Drawing.Point(3, 52)
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(150, 20)
        Me.txtName.TabIndex = 32
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(241, 56)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label7.Size = New System.Drawing.Size(40, 13)
        Me.Label7.TabIndex = 23
        Me.Label7.Text = "كد كالا:"
        '
        'txtCode
        '
        Me.txtCode.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCode.FlatComboStyle = Component_Library.PopupComboBox.styles.Flat
        Me.txtCode.Location = New System.Drawing.Point(156, 51)
        Me.txtCode.MaskType = Component_Library.MaskTextBox.Type.Digit
        Me.txtCode.MaxLength = 6
        Me.txtCode.MoveWithEnter = False
        Me.txtCode.Name = "txtCode"
        Me.txtCode.ReadOnly = False
        Me.txtCode.Size = New System.Drawing.Size(82, 23)
        Me.txtCode.TabIndex = 1
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.Controls.Add(Me.txtArzesh)
        Me.Panel1.Controls.Add(Me.txtSefaresh)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.lblvahed)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.txtMoj)
        Me.Panel1.Location = New System.Drawing.Point(6, 107)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(527, 64)
        Me.Panel1.TabIndex = 2
        '
        'txtArzesh
        '
        Me.txtArzesh.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtArzesh.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtArzesh.FlatComboStyle = Component_Library.MaskTextBox.styles.Flat
        Me.txtArzesh.Location = New System.Drawing.Point(273, 7)
        Me.txtArzesh.MaskType = Component_Library.MaskTextBox.Type.Money
        Me.txtArzesh.MaxFixLength = 0
        Me.txtArzesh.MaxFloatLength = 0
        Me.txtArzesh.MaxLength = 13
        Me.txtArzesh.MaxValue = Nothing
        Me.txtArzesh.MinValue = Nothing
        Me.txtArzesh.MoveWithEnter = False
        Me.txtArzesh.Name = "txtArzesh"
        Me.txtArzesh.Size = New System.Drawing.Size(138, 21)
        Me.txtArzesh.TabIndex = 0
        '
        'txtSefaresh
        '
        Me.txtSefaresh.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSefaresh.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSefaresh.FlatComboStyle = Component_Library.MaskTextBox.styles.Flat
        Me.txtSefaresh.Location = New System.Drawing.Point(273, 34)
        Me.txtSefaresh.MaskType = Component_Library.MaskTextBox.Type.Money
        Me.txtSefaresh.MaxFixLength = 0
        Me.txtSefaresh.MaxFloatLength = 0
        Me.txtSefaresh.MaxLength = 13
        Me.txtSefaresh.MaxValue = Nothing
        Me.txtSefaresh.MinValue = Nothing
        Me.txtSefaresh.MoveWithEnter = False
        Me.txtSefaresh.Name = "txtSefaresh"
        Me.txtSefaresh.Size = New System.Drawing.Size(138, 21)
        Me.txtSefaresh.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(413, 37)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(76, 13)
        Me.Label3.TabIndex = 34
        Me.Label3.Text = "مقدار سفارش:"
        '
        'Label9
        '
        Me.Label9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label9.AutoSize = True
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(413, 10)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(61, 13)
        Me.Label9.TabIndex = 29
        Me.Label9.Text = "قيمت خريد:"
        '
        'lblvahed
        '
        Me.lblvahed.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblvahed.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.lblvahed.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblvahed.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.lblvahed.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.lblvahed.Location = New System.Drawing.Point(9, 7)
        Me.lblvahed.Name = "lblvahed"
        Me.lblvahed.Size = New System.Drawing.Size(109, 21)
        Me.lblvahed.TabIndex = 2
        '
        'Label10
        '
        Me.Label10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label10.AutoSize = True
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(124, 10)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(32, 13)
        Me.Label10.TabIndex = 42
        Me.Label10.Text = "واحد:"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(124, 37)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(36, 13)
        Me.Label6.TabIndex = 40
        Me.Label6.Text = "مقدار:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtMoj
        '
        Me.txtMoj.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMoj.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMoj.FlatComboStyle = Component_Library.MaskTextBox.styles.Flat
        Me.txtMoj.Location = New System.Drawing.Point(9, 34)
        Me.txtMoj.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtMoj.MaxFixLength = 10
        Me.txtMoj.MaxFloatLength = 3
        Me.txtMoj.MaxLength = 14
        Me.txtMoj.MaxValue = Nothing
        Me.txtMoj.MinValue = Nothing
        Me.txtMoj.MoveWithEnter = False
        Me.txtMoj.Name = "txtMoj"
        Me.txtMoj.Size = New System.Drawing.Size(111, 21)
        Me.txtMoj.TabIndex = 3
        '
        'pnlVahed2
        '
        Me.pnlVahed2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlVahed2.Controls.Add(Me.txtMojKoli)
        Me.pnlVahed2.Controls.Add(Me.txtZarib)
        Me.pnlVahed2.Controls.Add(Me.lblMojkoli)
        Me.pnlVahed2.Controls.Add(Me.txtVahedKoli)
        Me.pnlVahed2.Controls.Add(Me.Label2)
        Me.pnlVahed2.Controls.Add(Me.Label5)
        Me.pnlVahed2.Location = New System.Drawing.Point(6, 20)
        Me.pnlVahed2.Name = "pnlVahed2"
        Me.pnlVahed2.Size = New System.Drawing.Size(229, 79)
        Me.pnlVahed2.TabIndex = 1
        '
        'txtMojKoli
        '
        Me.txtMojKoli.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMojKoli.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMojKoli.FlatComboStyle = Component_Library.MaskTextBox.styles.Flat
        Me.txtMojKoli.Location = New System.Drawing.Point(9, 52)
        Me.txtMojKoli.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtMojKoli.MaxFixLength = 6
        Me.txtMojKoli.MaxFloatLength = 3
        Me.txtMojKoli.MaxLength = 10
        Me.txtMojKoli.MaxValue = Nothing
        Me.txtMojKoli.MinValue = Nothing
        Me.txtMojKoli.MoveWithEnter = False
        Me.txtMojKoli.Name = "txtMojKoli"
        Me.txtMojKoli.Size = New System.Drawing.Size(110, 21)
        Me.txtMojKoli.TabIndex = 0
        '
        'txtZarib
        '
        Me.txtZarib.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtZarib.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtZarib.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtZarib.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.txtZarib.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.txtZarib.Location = New System.Drawing.Point(9, 29)
        Me.txtZarib.Name = "txtZarib"
        Me.txtZarib.Size = New System.Drawing.Size(109, 19)
        Me.txtZarib.TabIndex = 1
        '
        'lblMojkoli
        '
        Me.lblMojkoli.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblMojkoli.AutoSize = True
        Me.lblMojkoli.ForeColor = System.Drawing.Color.Black
        Me.lblMojkoli.Location = New System.Drawing.Point(122, 54)
        Me.lblMojkoli.Name = "lblMojkoli"
        Me.lblMojkoli.Size = New System.Drawing.Size(59, 13)
        Me.lblMojkoli.TabIndex = 22
        Me.lblMojkoli.Text = "مقدار كلي:"
        Me.lblMojkoli.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtVahedKoli
        '
        Me.txtVahedKoli.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtVahedKoli.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtVahedKoli.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtVahedKoli.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.txtVahedKoli.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.txtVahedKoli.Location = New System.Drawing.Point(9, 6)
        Me.txtVahedKoli.Name = "txtVahedKoli"
        Me.txtVahedKoli.Size = New System.Drawing.Size(109, 19)
        Me.txtVahedKoli.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(122, 7)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(55, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "واحد كلي:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(122, 30)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(76, 13)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "مقدار در بسته:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.btnCancel.Location = New System.Drawing.Point(336, 224)
        Me.btnCancel.MaskType = Component_Library.MaskButton.Type.Style0
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnCancel.SchemeColor = Component_Library.MaskButton.Scheme.General
        Me.btnCancel.Size = New System.Drawing.Size(104, 24)
        Me.btnCancel.TabIndex = 23
        Me.btnCancel.Text = "انصراف"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnOK.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOK.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.btnOK.Location = New System.Drawing.Point(446, 224)
        Me.btnOK.MaskType = Component_Library.MaskButton.Type.Style0
        Me.btnOK.Name = "btnOK"
        Me.btnOK.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnOK.SchemeColor = Component_Library.MaskButton.Scheme.General
        Me.btnOK.Size = New System.Drawing.Size(104, 24)
        Me.btnOK.TabIndex = 22
        Me.btnOK.Text = "تاييد"
        Me.btnOK.UseVisualStyleBackColor = False
        '
        'dlgMojodiKala
        '
        Me.AcceptButton = Me.btnOK
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(560, 259)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.grpInf)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "xFont", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Font = My.MySettings.Default.xFont
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "dlgMojodiKala"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "تعیین موجودی اولیه کالا"
        Me.grpInf.ResumeLayout(False)
        Me.grpInf.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.pnlVahed2.ResumeLayout(False)
        Me.pnlVahed2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grpInf As System.Windows.Forms.GroupBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents cmbtp2Anbar As Component_Library.PopupComboBox
    Friend WithEvents txttp2NameAnbar As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtName As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtCode As Component_Library.PopupComboBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents txtArzesh As Component_Library.MaskTextBox
    Friend WithEvents txtSefaresh As Component_Library.MaskTextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents lblvahed As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtMoj As Component_Library.MaskTextBox
    Friend WithEvents pnlVahed2 As System.Windows.Forms.Panel
    Friend WithEvents txtMojKoli As Component_Library.MaskTextBox
    Friend WithEvents txtZarib As System.Windows.Forms.Label
    Friend WithEvents lblMojkoli As System.Windows.Forms.Label
    Friend WithEvents txtVahedKoli As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents btnCancel As Component_Library.MaskButton
    Friend WithEvents btnOK As Component_Library.MaskButton
    Friend WithEvents txtAdress As Component_Library.MaskTextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
End Class
