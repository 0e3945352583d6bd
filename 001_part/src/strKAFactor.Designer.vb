<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class strKAFactor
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
        Me.tabpage = New System.Windows.Forms.TabControl
        Me.tpKAFactorList = New System.Windows.Forms.TabPage
        Me.grdKAFactor = New Component_Library.DataGridControl
        Me.dvAddSub = New System.Data.DataView
        Me.DGrdTbSt = New Component_Library.DataGridTableStyleControl
        Me.ColCode = New Component_Library.DataGridRowSelectedColumnControl
        Me.ColName = New Component_Library.DataGridRowSelectedColumnControl
        Me.ColAddSub = New Component_Library.DataGridBoolColumnControl
        Me.ColDarsad = New Component_Library.DataGridRowSelectedColumnControl
        Me.ColSabet = New Component_Library.DataGridRowSelectedColumnControl
        Me.ColAcc = New Component_Library.DataGridRowSelectedColumnControl
        Me.tpKAFactorInfo = New System.Windows.Forms.TabPage
        Me.grpInf = New System.Windows.Forms.GroupBox
        Me.grpKA = New System.Windows.Forms.GroupBox
        Me.txtkind = New System.Windows.Forms.RadioButton
        Me.txtKindS = New System.Windows.Forms.RadioButton
        Me.txtSabet = New Component_Library.MaskTextBox
        Me.txtDarsad = New Component_Library.MaskTextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.lbl = New System.Windows.Forms.Label
        Me.txtName = New Component_Library.MaskTextBox
        Me.txtCode = New Component_Library.MaskTextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.grpKindHsb = New System.Windows.Forms.GroupBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtAcc = New System.Windows.Forms.Label
        Me.txtCodeT = New Component_Library.PopupComboBox
        Me.txtTitleT = New System.Windows.Forms.Label
        Me.txtTitleK = New System.Windows.Forms.Label
        Me.txtCodeK = New Component_Library.PopupComboBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtCodeM = New Component_Library.PopupComboBox
        Me.txtTitleM = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.btnNew = New Component_Library.MaskButton
        Me.btnEdit = New Component_Library.MaskButton
        Me.btnDelete = New Component_Library.MaskButton
        Me.btnCancel = New Component_Library.MaskButton
        Me.btnOK = New Component_Library.MaskButton
        Me.cmdKAFactor = New System.Data.SqlClient.SqlCommand
        Me.cmdEditKAFactor = New System.Data.SqlClient.SqlCommand
        Me.tabpage.SuspendLayout()
        Me.tpKAFactorList.SuspendLayout()
        CType(Me.grdKAFactor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dvAddSub, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpKAFactorInfo.SuspendLayout()
        Me.grpInf.SuspendLayout()
        Me.grpKA.SuspendLayout()
        Me.grpKindHsb.SuspendLayout()
        Me.SuspendLayout()
        '
        'tabpage
        '
        Me.tabpage.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.tabpage.Controls.Add(Me.tpKAFactorList)
        Me.tabpage.Controls.Add(Me.tpKAFactorInfo)
        Me.tabpage.Location = New System.Drawing.Point(8, 16)
        Me.tabpage.Name = "tabpage"
        Me.tabpage.SelectedIndex = 0
        Me.tabpage.Size = New System.Drawing.Size(600, 296)
        Me.tabpage.TabIndex = 0
        '
        'tpKAFactorList
        '
        Me.tpKAFactorList.BackColor = System.Drawing.SystemColors.Control
        Me.tpKAFactorList.Controls.Add(Me.grdKAFactor)
        Me.tpKAFactorList.Location = New System.Drawing.Point(4, 22)
        Me.tpKAFactorList.Name = "tpKAFactorList"
        Me.tpKAFactorList.Size = New System.Drawing.Size(592, 270)
        Me.tpKAFactorList.TabIndex = 0
        Me.tpKAFactorList.Text = "انتخاب كسورات و اضافات"
        '
        'grdKAFactor
        '
        Me.grdKAFactor.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.grdKAFactor.BackgroundColor = System.Drawing.Color.LightGray
        Me.grdKAFactor.CaptionBackColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(14, Byte), Integer))
        Me.grdKAFactor.CaptionForeColor = System.Drawing.Color.Honeydew
        Me.grdKAFactor.CaptionText = "معرفي كسورات و اضافات فاكتور"
        Me.grdKAFactor.ColumnResize = -1
        Me.grdKAFactor.DataMember = ""
        Me.grdKAFactor.DataSource = Me.dvAddSub
        Me.grdKAFactor.FlatMode = True
        Me.grdKAFactor.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.grdKAFactor.Location = New System.Drawing.Point(12, 14)
        Me.grdKAFactor.MoveWithEnter = False
        Me.grdKAFactor.Name = "grdKAFactor"
        Me.grdKAFactor.ReadOnly = True
        Me.grdKAFactor.RowHeaderWidth = 16
        Me.grdKAFactor.SchemeColor = Component_Library.DataGridControl.Scheme.Honeydew
        Me.grdKAFactor.SetColumnSize = 0
        Me.grdKAFactor.Size = New System.Drawing.Size(568, 241)
        Me.grdKAFactor.TabIndex = 0
        Me.grdKAFactor.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DGrdTbSt})
        '
        'dvAddSub
        '
        Me.dvAddSub.AllowNew = False
        '
        'DGrdTbSt
        '
        Me.DGrdTbSt.AlternatingBackColor = System.Drawing.Color.GhostWhite
        Me.DGrdTbSt.BackColor = System.Drawing.Color.Honeydew
        Me.DGrdTbSt.DataGrid = Me.grdKAFactor
        Me.DGrdTbSt.ForeColor = System.Drawing.Color.DarkGreen
        Me.DGrdTbSt.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.ColCode, Me.ColName, Me.ColAddSub, Me.ColDarsad, Me.ColSabet, Me.ColAcc})
        Me.DGrdTbSt.GridLineColor = System.Drawing.Color.Gainsboro
        Me.DGrdTbSt.HeaderBackColor = System.Drawing.Color.Green
        Me.DGrdTbSt.HeaderFont = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.DGrdTbSt.HeaderForeColor = System.Drawing.Color.WhiteSmoke
        Me.DGrdTbSt.LinkColor = System.Drawing.Color.Teal
        Me.DGrdTbSt.MappingName = "KAFactor"
        Me.DGrdTbSt.RowHeaderWidth = 16
        Me.DGrdTbSt.SchemeColor = Component_Library.DataGridTableStyleControl.Scheme.Pink
        Me.DGrdTbSt.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(65, Byte), Integer))
        Me.DGrdTbSt.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        '
        'ColCode
        '
        Me.ColCode.Format = ""
        Me.ColCode.FormatInfo = Nothing
        Me.ColCode.HeaderText = "كد "
        Me.ColCode.MappingName = "KA_Factor"
        Me.ColCode.NullText = ""
        Me.ColCode.Width = 76
        '
        'ColName
        '
        Me.ColName.Format = ""
        Me.ColName.FormatInfo = Nothing
        Me.ColName.HeaderText = "عنوان"
        Me.ColName.MappingName = "KA_Name"
        Me.ColName.NullText = ""
        Me.ColName.Width = 156
        '
        'ColAddSub
        '
        Me.ColAddSub.HeaderText = "اضافه"
        Me.ColAddSub.MappingName = "KA_Kind"
        Me.ColAddSub.NullText = ""
        Me.ColAddSub.Width = 75
        '
        'ColDarsad
        '
        Me.ColDarsad.Format = ""
        Me.ColDarsad.FormatInfo = Nothing
        Me.ColDarsad.HeaderText = "درصد"
        Me.ColDarsad.MappingName = "KA_Darsad"
        Me.ColDarsad.NullText = ""
        Me.ColDarsad.Width = 91
        '
        'ColSabet
        '
        Me.ColSabet.Format = "###,###.###"
        Me.ColSabet.FormatInfo = Nothing
        Me.ColSabet.HeaderText = "مبلغ ثابت"
        Me.ColSabet.MappingName = "KA_Sabet"
        Me.ColSabet.NullText = ""
        Me.ColSabet.Width = 75
        '
        'ColAcc
        '
        Me.ColAcc.Format = ""
        Me.ColAcc.FormatInfo = Nothing
        Me.ColAcc.HeaderText = "كد حسابداري"
        Me.ColAcc.MappingName = "KA_Acc"
        Me.ColAcc.NullText = ""
        Me.ColAcc.Width = 58
        '
        'tpKAFactorInfo
        '
        Me.tpKAFactorInfo.Controls.Add(Me.grpInf)
        Me.tpKAFactorInfo.Controls.Add(Me.grpKindHsb)
        Me.tpKAFactorInfo.Location = New System.Drawing.Point(4, 22)
        Me.tpKAFactorInfo.Name = "tpKAFactorInfo"
        Me.tpKAFactorInfo.Size = New System.Drawing.Size(592, 270)
        Me.tpKAFactorInfo.TabIndex = 2
        Me.tpKAFactorInfo.Text = "مشخصات كسورات و اضافات"
        '
        'grpInf
        '
        Me.grpInf.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpInf.Controls.Add(Me.grpKA)
        Me.grpInf.Controls.Add(Me.txtSabet)
        Me.grpInf.Controls.Add(Me.txtDarsad)
        Me.grpInf.Controls.Add(Me.Label2)
        Me.grpInf.Controls.Add(Me.Label1)
        Me.grpInf.Controls.Add(Me.lbl)
        Me.grpInf.Controls.Add(Me.txtName)
        Me.grpInf.Controls.Add(Me.txtCode)
        Me.grpInf.Controls.Add(Me.Label7)
        Me.grpInf.ForeColor = System.Drawing.Color.DarkGreen
        Me.grpInf.Location = New System.Drawing.Point(8, 16)
        Me.grpInf.Name = "grpInf"
        Me.grpInf.Size = New System.Drawing.Size(576, 133)
        Me.grpInf.TabIndex = 0
        Me.grpInf.TabStop = False
        Me.grpInf.Text = "مشخصات كسر/اضافه"
        '
        'grpKA
        '
        Me.grpKA.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpKA.Controls.Add(Me.txtkind)
        Me.grpKA.Controls.Add(Me.txtKindS)
        Me.grpKA.ForeColor = System.Drawing.Color.Black
        Me.grpKA.Location = New System.Drawing.Point(237, 85)
        Me.grpKA.Name = "grpKA"
        Me.grpKA.Size = New System.Drawing.Size(315, 40)
        Me.grpKA.TabIndex = 2
        Me.grpKA.TabStop = False
        '
        'txtkind
        '
        Me.txtkind.AutoSize = True
        Me.txtkind.Checked = True
        Me.txtkind.ForeColor = System.Drawing.Color.Black
        Me.txtkind.Location = New System.Drawing.Point(185, 13)
        Me.txtkind.Name = "txtkind"
        Me.txtkind.Size = New System.Drawing.Size(98, 17)
        Me.txtkind.TabIndex = 1
        Me.txtkind.TabStop = True
        Me.txtkind.Text = "مبلغ اضافه شود"
        Me.txtkind.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtKindS
        '
        Me.txtKindS.AutoSize = True
        Me.txtKindS.ForeColor = System.Drawing.Color.Black
        Me.txtKindS.Location = New System.Drawing.Point(57, 13)
        Me.txtKindS.Name = "txtKindS"
        Me.txtKindS.Size = New System.Drawing.Size(94, 17)
        Me.txtKindS.TabIndex = 0
        Me.txtKindS.Text = "مبلغ كسر شود"
        Me.txtKindS.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtSabet
        '
        Me.txtSabet.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSabet.FlatComboStyle = Component_Library.MaskTextBox.styles.Flat
        Me.txtSabet.Location = New System.Drawing.Point(59, 50)
        Me.txtSabet.MaskType = Component_Library.MaskTextBox.Type.Money
        Me.txtSabet.MaxFixLength = 0
        Me.txtSabet.MaxFloatLength = 0
        Me.txtSabet.MaxLength = 13
        Me.txtSabet.MaxValue = Nothing
        Me.txtSabet.MinValue = Nothing
        Me.txtSabet.MoveWithEnter = False
        Me.txtSabet.Name = "txtSabet"
        Me.txtSabet.Size = New System.Drawing.Size(128, 21)
        Me.txtSabet.TabIndex = 4
        '
        'txtDarsad
        '
        Me.txtDarsad.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDarsad.FlatComboStyle = Component_Library.MaskTextBox.styles.Flat
        Me.txtDarsad.Location = New System.Drawing.Point(59, 22)
        Me.txtDarsad.MaskType = Component_Library.MaskTextBox.Type.Digit
        Me.txtDarsad.MaxFixLength = 0
        Me.txtDarsad.MaxFloatLength = 0
        Me.txtDarsad.MaxLength = 5
        Me.txtDarsad.MaxValue = Nothing
        Me.txtDarsad.MinValue = Nothing
        Me.txtDarsad.MoveWithEnter = False
        Me.txtDarsad.Name = "txtDarsad"
        Me.txtDarsad.Size = New System.Drawing.Size(128, 21)
        Me.txtDarsad.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(193, 22)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(35, 13)
        Me.Label2.TabIndex = 36
        Me.Label2.Text = "درصد:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(193, 54)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(53, 13)
        Me.Label1.TabIndex = 35
        Me.Label1.Text = "مبلغ ثابت:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbl
        '
        Me.lbl.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl.AutoSize = True
        Me.lbl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl.Location = New System.Drawing.Point(516, 58)
        Me.lbl.Name = "lbl"
        Me.lbl.Size = New System.Drawing.Size(37, 13)
        Me.lbl.TabIndex = 30
        Me.lbl.Text = "عنوان:"
        Me.lbl.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtName
        '
        Me.txtName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtName.FlatComboStyle = Component_Library.MaskTextBox.styles.Flat
        Me.txtName.Location = New System.Drawing.Point(294, 55)
        Me.txtName.MaskType = Component_Library.MaskTextBox.Type.None
        Me.txtName.MaxFixLength = 0
        Me.txtName.MaxFloatLength = 0
        Me.txtName.MaxLength = 25
        Me.txtName.MaxValue = Nothing
        Me.txtName.MinValue = Nothing
        Me.txtName.MoveWithEnter = False
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(216, 21)
        Me.txtName.TabIndex = 1
        '
        'txtCode
        '
        Me.txtCode.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCode.FlatComboStyle = Component_Library.MaskTextBox.styles.Flat
        Me.txtCode.Location = New System.Drawing.Point(455, 28)
        Me.txtCode.MaskType = Component_Library.MaskTextBox.Type.Digit
        Me.txtCode.MaxFixLength = 0
        Me.txtCode.MaxFloatLength = 0
        Me.txtCode.MaxLength = 2
        Me.txtCode.MaxValue = Nothing
        Me.txtCode.MinValue = Nothing
        Me.txtCode.MoveWithEnter = False
        Me.txtCode.Name = "txtCode"
        Me.txtCode.Size = New System.Drawing.Size(55, 21)
        Me.txtCode.TabIndex = 0
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(516, 30)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label7.Size = New System.Drawing.Size(22, 13)
        Me.Label7.TabIndex = 23
        Me.Label7.Text = "كد:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'grpKindHsb
        '
        Me.grpKindHsb.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpKindHsb.Controls.Add(Me.Label4)
        Me.grpKindHsb.Controls.Add(Me.txtAcc)
        Me.grpKindHsb.Controls.Add(Me.txtCodeT)
        Me.grpKindHsb.Controls.Add(Me.txtTitleT)
        Me.grpKindHsb.Controls.Add(Me.txtTitleK)
        Me.grpKindHsb.Controls.Add(Me.txtCodeK)
        Me.grpKindHsb.Controls.Add(Me.Label5)
        Me.grpKindHsb.Controls.Add(Me.txtCodeM)
        Me.grpKindHsb.Controls.Add(Me.txtTitleM)
        Me.grpKindHsb.Controls.Add(Me.Label6)
        Me.grpKindHsb.Controls.Add(Me.Label9)
        Me.grpKindHsb.ForeColor = System.Drawing.Color.DarkGreen
        Me.grpKindHsb.Location = New System.Drawing.Point(8, 153)
        Me.grpKindHsb.Name = "grpKindHsb"
        Me.grpKindHsb.Size = New System.Drawing.Size(576, 110)
        Me.grpKindHsb.TabIndex = 1
        Me.grpKindHsb.TabStop = False
        Me.grpKindHsb.Text = "کد حسابداری ( ارتباط با حسابداری )"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(193, 26)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(73, 13)
        Me.Label4.TabIndex = 56
        Me.Label4.Text = "كد حسابداري:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtAcc
        '
        Me.txtAcc.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtAcc.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtAcc.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtAcc.Location = New System.Drawing.Point(59, 22)
        Me.txtAcc.Name = "txtAcc"
        Me.txtAcc.Size = New System.Drawing.Size(128, 20)
        Me.txtAcc.TabIndex = 55
        '
        'txtCodeT
        '
        Me.txtCodeT.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCodeT.FlatComboStyle = Component_Library.PopupComboBox.styles.Flat
        Me.txtCodeT.ForeColor = System.Drawing.Color.DarkSeaGreen
        Me.txtCodeT.Location = New System.Drawing.Point(432, 77)
        Me.txtCodeT.MaskType = Component_Library.MaskTextBox.Type.Digit
        Me.txtCodeT.MaxLength = 4
        Me.txtCodeT.MoveWithEnter = False
        Me.txtCodeT.Name = "txtCodeT"
        Me.txtCodeT.ReadOnly = False
        Me.txtCodeT.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtCodeT.Size = New System.Drawing.Size(64, 23)
        Me.txtCodeT.TabIndex = 2
        '
        'txtTitleT
        '
        Me.txtTitleT.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTitleT.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtTitleT.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtTitleT.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.txtTitleT.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.txtTitleT.Location = New System.Drawing.Point(288, 78)
        Me.txtTitleT.Name = "txtTitleT"
        Me.txtTitleT.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtTitleT.Size = New System.Drawing.Size(141, 21)
        Me.txtTitleT.TabIndex = 54
        '
        'txtTitleK
        '
        Me.txtTitleK.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTitleK.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtTitleK.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtTitleK.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.txtTitleK.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.txtTitleK.Location = New System.Drawing.Point(288, 23)
        Me.txtTitleK.Name = "txtTitleK"
        Me.txtTitleK.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtTitleK.Size = New System.Drawing.Size(141, 19)
        Me.txtTitleK.TabIndex = 53
        '
        'txtCodeK
        '
        Me.txtCodeK.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCodeK.FlatComboStyle = Component_Library.PopupComboBox.styles.Flat
        Me.txtCodeK.ForeColor = System.Drawing.Color.DarkSeaGreen
        Me.txtCodeK.Location = New System.Drawing.Point(432, 21)
        Me.txtCodeK.MaskType = Component_Library.MaskTextBox.Type.Digit
        Me.txtCodeK.MaxLength = 2
        Me.txtCodeK.MoveWithEnter = False
        Me.txtCodeK.Name = "txtCodeK"
        Me.txtCodeK.ReadOnly = False
        Me.txtCodeK.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtCodeK.Size = New System.Drawing.Size(64, 23)
        Me.txtCodeK.TabIndex = 0
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(498, 26)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(38, 13)
        Me.Label5.TabIndex = 52
        Me.Label5.Text = "كد كل:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtCodeM
        '
        Me.txtCodeM.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCodeM.FlatComboStyle = Component_Library.PopupComboBox.styles.Flat
        Me.txtCodeM.ForeColor = System.Drawing.Color.DarkSeaGreen
        Me.txtCodeM.Location = New System.Drawing.Point(432, 49)
        Me.txtCodeM.MaskType = Component_Library.MaskTextBox.Type.Digit
        Me.txtCodeM.MaxLength = 2
        Me.txtCodeM.MoveWithEnter = False
        Me.txtCodeM.Name = "txtCodeM"
        Me.txtCodeM.ReadOnly = False
        Me.txtCodeM.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtCodeM.Size = New System.Drawing.Size(64, 23)
        Me.txtCodeM.TabIndex = 1
        '
        'txtTitleM
        '
        Me.txtTitleM.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTitleM.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtTitleM.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtTitleM.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.txtTitleM.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.txtTitleM.Location = New System.Drawing.Point(288, 50)
        Me.txtTitleM.Name = "txtTitleM"
        Me.txtTitleM.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtTitleM.Size = New System.Drawing.Size(141, 20)
        Me.txtTitleM.TabIndex = 51
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(498, 82)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(62, 13)
        Me.Label6.TabIndex = 49
        Me.Label6.Text = "كد تفصیلی:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label9
        '
        Me.Label9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label9.AutoSize = True
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(498, 54)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(49, 13)
        Me.Label9.TabIndex = 50
        Me.Label9.Text = "كد معين:"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'btnNew
        '
        Me.btnNew.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNew.AutoSize = True
        Me.btnNew.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnNew.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNew.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.btnNew.Location = New System.Drawing.Point(496, 315)
        Me.btnNew.MaskType = Component_Library.MaskButton.Type.AutoType
        Me.btnNew.Name = "btnNew"
        Me.btnNew.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnNew.SchemeColor = Component_Library.MaskButton.Scheme.Green
        Me.btnNew.Size = New System.Drawing.Size(111, 26)
        Me.btnNew.TabIndex = 11
        Me.btnNew.Text = " جديد: Insert"
        Me.btnNew.UseVisualStyleBackColor = False
        '
        'btnEdit
        '
        Me.btnEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEdit.AutoSize = True
        Me.btnEdit.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnEdit.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEdit.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.btnEdit.Location = New System.Drawing.Point(335, 315)
        Me.btnEdit.MaskType = Component_Library.MaskButton.Type.Edit
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnEdit.SchemeColor = Component_Library.MaskButton.Scheme.Green
        Me.btnEdit.Size = New System.Drawing.Size(159, 26)
        Me.btnEdit.TabIndex = 12
        Me.btnEdit.Text = "ويرايش: Ctrl+Enter"
        Me.btnEdit.UseVisualStyleBackColor = False
        '
        'btnDelete
        '
        Me.btnDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDelete.AutoSize = True
        Me.btnDelete.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnDelete.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDelete.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.btnDelete.Location = New System.Drawing.Point(213, 315)
        Me.btnDelete.MaskType = Component_Library.MaskButton.Type.Delete
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnDelete.SchemeColor = Component_Library.MaskButton.Scheme.Green
        Me.btnDelete.Size = New System.Drawing.Size(118, 26)
        Me.btnDelete.TabIndex = 13
        Me.btnDelete.Text = "حذف: Ctrl+Del"
        Me.btnDelete.UseVisualStyleBackColor = False
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.btnCancel.Location = New System.Drawing.Point(387, 320)
        Me.btnCancel.MaskType = Component_Library.MaskButton.Type.AutoType
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnCancel.SchemeColor = Component_Library.MaskButton.Scheme.Green
        Me.btnCancel.Size = New System.Drawing.Size(104, 21)
        Me.btnCancel.TabIndex = 15
        Me.btnCancel.Text = "انصراف"
        Me.btnCancel.UseVisualStyleBackColor = False
        Me.btnCancel.Visible = False
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnOK.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOK.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.btnOK.Location = New System.Drawing.Point(503, 320)
        Me.btnOK.MaskType = Component_Library.MaskButton.Type.AutoType
        Me.btnOK.Name = "btnOK"
        Me.btnOK.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnOK.SchemeColor = Component_Library.MaskButton.Scheme.Green
        Me.btnOK.Size = New System.Drawing.Size(104, 21)
        Me.btnOK.TabIndex = 14
        Me.btnOK.Text = "تاييد"
        Me.btnOK.UseVisualStyleBackColor = False
        Me.btnOK.Visible = False
        '
        'cmdKAFactor
        '
        Me.cmdKAFactor.CommandText = "[str_Ins2KAFactor]"
        Me.cmdKAFactor.CommandType = System.Data.CommandType.StoredProcedure
        Me.cmdKAFactor.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing), New System.Data.SqlClient.SqlParameter("@Acc", System.Data.SqlDbType.VarChar, 8), New System.Data.SqlClient.SqlParameter("@Code", System.Data.SqlDbType.VarChar, 2), New System.Data.SqlClient.SqlParameter("@Name", System.Data.SqlDbType.NVarChar, 30), New System.Data.SqlClient.SqlParameter("@Kol", System.Data.SqlDbType.VarChar, 2), New System.Data.SqlClient.SqlParameter("@Mon", System.Data.SqlDbType.VarChar, 2), New System.Data.SqlClient.SqlParameter("@Taf", System.Data.SqlDbType.VarChar, 4), New System.Data.SqlClient.SqlParameter("@Title", System.Data.SqlDbType.NVarChar, 30), New System.Data.SqlClient.SqlParameter("@GrpHsb", System.Data.SqlDbType.Int, 4), New System.Data.SqlClient.SqlParameter("@Kind", System.Data.SqlDbType.Int, 4), New System.Data.SqlClient.SqlParameter("@Darsad", System.Data.SqlDbType.Float, 8), New System.Data.SqlClient.SqlParameter("@Sabet", System.Data.SqlDbType.Float, 4), New System.Data.SqlClient.SqlParameter("@KindFact", System.Data.SqlDbType.Bit, 1), New System.Data.SqlClient.SqlParameter("@TitleTaf", System.Data.SqlDbType.NVarChar, 30, System.Data.ParameterDirection.Output, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing), New System.Data.SqlClient.SqlParameter("@CodeTaf", System.Data.SqlDbType.VarChar, 4, System.Data.ParameterDirection.Output, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing)})
        '
        'cmdEditKAFactor
        '
        Me.cmdEditKAFactor.CommandText = "[str_EditKAFactor]"
        Me.cmdEditKAFactor.CommandType = System.Data.CommandType.StoredProcedure
        Me.cmdEditKAFactor.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing), New System.Data.SqlClient.SqlParameter("@Acc", System.Data.SqlDbType.VarChar, 8), New System.Data.SqlClient.SqlParameter("@Code", System.Data.SqlDbType.VarChar, 2), New System.Data.SqlClient.SqlParameter("@Name", System.Data.SqlDbType.NVarChar, 30), New System.Data.SqlClient.SqlParameter("@Kol", System.Data.SqlDbType.VarChar, 2), New System.Data.SqlClient.SqlParameter("@Mon", System.Data.SqlDbType.VarChar, 2), New System.Data.SqlClient.SqlParameter("@Taf", System.Data.SqlDbType.VarChar, 4), New System.Data.SqlClient.SqlParameter("@Title", System.Data.SqlDbType.NVarChar, 30), New System.Data.SqlClient.SqlParameter("@GrpHsb", System.Data.SqlDbType.Int, 4), New System.Data.SqlClient.SqlParameter("@Kind", System.Data.SqlDbType.Int, 4), New System.Data.SqlClient.SqlParameter("@Darsad", System.Data.SqlDbType.Float, 8), New System.Data.SqlClient.SqlParameter("@Sabet", System.Data.SqlDbType.Float, 4), New System.Data.SqlClient.SqlParameter("@KindFact", System.Data.SqlDbType.Bit, 1), New System.Data.SqlClient.SqlParameter("@TitleTaf", System.Data.SqlDbType.NVarChar, 30, System.Data.ParameterDirection.Output, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing), New System.Data.SqlClient.SqlParameter("@CodeTaf", System.Data.SqlDbType.VarChar, 4, System.Data.ParameterDirection.Output, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing)})
        '
        'strKAFactor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(616, 350)
        Me.Controls.Add(Me.btnNew)
        Me.Controls.Add(Me.btnEdit)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.tabpage)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "xFont", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Font = My.MySettings.Default.xFont
        Me.MinimumSize = New System.Drawing.Size(616, 384)
        Me.Name = "strKAFactor"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text = "معرفي كسورات و اضافات فاكتور"
        Me.tabpage.ResumeLayout(False)
        Me.tpKAFactorList.ResumeLayout(False)
        CType(Me.grdKAFactor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dvAddSub, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpKAFactorInfo.ResumeLayout(False)
        Me.grpInf.ResumeLayout(False)
        Me.grpInf.PerformLayout()
        Me.grpKA.ResumeLayout(False)
        Me.grpKA.PerformLayout()
        Me.grpKindHsb.ResumeLayout(False)
        Me.grpKindHsb.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents tabpage As System.Windows.Forms.TabControl
    Friend WithEvents grpInf As System.Windows.Forms.GroupBox
    Friend WithEvents grpKindHsb As System.Windows.Forms.GroupBox
    Friend WithEvents tpKAFactorList As System.Windows.Forms.TabPage
    Friend WithEvents dvAddSub As System.Data.DataView
    Friend WithEvents tpKAFactorInfo As System.Windows.Forms.TabPage
    Friend WithEvents lbl As System.Windows.Forms.Label
    Friend WithEvents txtName As Component_Library.MaskTextBox
    Friend WithEvents txtCode As Component_Library.MaskTextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents grdKAFactor As Component_Library.DataGridControl
    Friend WithEvents DGrdTbSt As Component_Library.DataGridTableStyleControl
    Friend WithEvents ColCode As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents ColName As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtCodeT As Component_Library.PopupComboBox
    Friend WithEvents txtTitleT As System.Windows.Forms.Label
    Friend WithEvents txtTitleK As System.Windows.Forms.Label
    Friend WithEvents txtCodeK As Component_Library.PopupComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtCodeM As Component_Library.PopupComboBox
    Friend WithEvents txtTitleM As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtDarsad As Component_Library.MaskTextBox
    Friend WithEvents txtAcc As System.Windows.Forms.Label
    Friend WithEvents ColSabet As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents ColDarsad As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents ColAcc As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents btnNew As Component_Library.MaskButton
    Friend WithEvents btnEdit As Component_Library.MaskButton
    Friend WithEvents btnDelete As Component_Library.MaskButton
    Friend WithEvents btnCancel As Component_Library.MaskButton
    Friend WithEvents btnOK As Component_Library.MaskButton
    Friend WithEvents txtSabet As Component_Library.MaskTextBox
    Friend WithEvents ColAddSub As Component_Library.DataGridBoolColumnControl
    Friend WithEvents txtkind As System.Windows.Forms.RadioButton
    Friend WithEvents grpKA As System.Windows.Forms.GroupBox
    Friend WithEvents txtKindS As System.Windows.Forms.RadioButton
    Friend WithEvents cmdKAFactor As System.Data.SqlClient.SqlCommand
    Friend WithEvents cmdEditKAFactor As System.Data.SqlClient.SqlCommand
End Class
