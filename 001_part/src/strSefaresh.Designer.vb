<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class strSefaresh
    Inherits clsForm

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
        Me.grpTitle = New System.Windows.Forms.GroupBox
        Me.txtForoshande = New Component_Library.MaskTextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.rdbKharid = New System.Windows.Forms.RadioButton
        Me.rdbEstlam = New System.Windows.Forms.RadioButton
        Me.txtVahed = New Component_Library.MaskTextBox
        Me.btnNext = New Component_Library.MaskButton
        Me.btnPreview = New Component_Library.MaskButton
        Me.txtDate = New Component_Library.PopupComboBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.txtMarkaz = New System.Windows.Forms.Label
        Me.txtNo = New Component_Library.MaskTextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.cmdSetEdit = New System.Data.SqlClient.SqlCommand
        Me.grpKalaInfo = New System.Windows.Forms.GroupBox
        Me.lblMojodi = New System.Windows.Forms.Label
        Me.txtMojodi = New System.Windows.Forms.Label
        Me.txtLastKharid = New System.Windows.Forms.Label
        Me.lblLastKharid = New System.Windows.Forms.Label
        Me.grpSum = New System.Windows.Forms.GroupBox
        Me.lblMab = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.lblTitle = New Component_Library.CustomLabel
        Me.btnNew = New Component_Library.MaskButton
        Me.btnRowDel = New Component_Library.MaskButton
        Me.btnDelete = New Component_Library.MaskButton
        Me.btnEdit = New Component_Library.MaskButton
        Me.btnSave = New Component_Library.MaskButton
        Me.grdITM = New Component_Library.DataGridControl
        Me.DataGridTableStyleControl1 = New Component_Library.DataGridTableStyleControl
        Me.colRadif = New Component_Library.DataGridTextBoxColumnControl
        Me.colKala = New Component_Library.DataGridTextBoxColumnControl
        Me.colKalaName = New Component_Library.DataGridTextBoxColumnControl
        Me.colVahed = New Component_Library.DataGridTextBoxColumnControl
        Me.colNum = New Component_Library.DataGridTextBoxColumnControl
        Me.colDateE = New Component_Library.DataGridTextBoxColumnControl
        Me.colShrh = New Component_Library.DataGridTextBoxColumnControl
        Me.btnRowNew = New Component_Library.MaskButton
        Me.grpTitle.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.grpKalaInfo.SuspendLayout()
        Me.grpSum.SuspendLayout()
        CType(Me.grdITM, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grpTitle
        '
        Me.grpTitle.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpTitle.Controls.Add(Me.txtForoshande)
        Me.grpTitle.Controls.Add(Me.Label1)
        Me.grpTitle.Controls.Add(Me.GroupBox1)
        Me.grpTitle.Controls.Add(Me.txtVahed)
        Me.grpTitle.Controls.Add(Me.btnNext)
        Me.grpTitle.Controls.Add(Me.btnPreview)
        Me.grpTitle.Controls.Add(Me.txtDate)
        Me.grpTitle.Controls.Add(Me.Label12)
        Me.grpTitle.Controls.Add(Me.Label6)
        Me.grpTitle.Controls.Add(Me.Label9)
        Me.grpTitle.Controls.Add(Me.txtMarkaz)
        Me.grpTitle.Controls.Add(Me.txtNo)
        Me.grpTitle.Controls.Add(Me.Label7)
        Me.grpTitle.Location = New System.Drawing.Point(5, 36)
        Me.grpTitle.Name = "grpTitle"
        Me.grpTitle.Size = New System.Drawing.Size(655, 115)
        Me.grpTitle.TabIndex = 0
        Me.grpTitle.TabStop = False
        '
        'txtForoshande
        '
        Me.txtForoshande.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtForoshande.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtForoshande.FlatComboStyle = Component_Library.MaskTextBox.styles.Style2
        Me.txtForoshande.Location = New System.Drawing.Point(331, 85)
        Me.txtForoshande.MaskType = Component_Library.MaskTextBox.Type.None
        Me.txtForoshande.MaxFixLength = 0
        Me.txtForoshande.MaxFloatLength = 0
        Me.txtForoshande.MaxLength = 80
        Me.txtForoshande.MaxValue = Nothing
        Me.txtForoshande.MinValue = Nothing
        Me.txtForoshande.MoveWithEnter = True
        Me.txtForoshande.Name = "txtForoshande"
        Me.txtForoshande.Size = New System.Drawing.Size(181, 21)
        Me.txtForoshande.TabIndex = 3
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(516, 89)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(52, 13)
        Me.Label1.TabIndex = 60
        Me.Label1.Text = "فروشنده:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.rdbKharid)
        Me.GroupBox1.Controls.Add(Me.rdbEstlam)
        Me.GroupBox1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox1.Location = New System.Drawing.Point(7, 52)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(296, 54)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "نوع:"
        '
        'rdbKharid
        '
        Me.rdbKharid.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rdbKharid.AutoSize = True
        Me.rdbKharid.Checked = True
        Me.rdbKharid.Location = New System.Drawing.Point(190, 25)
        Me.rdbKharid.Name = "rdbKharid"
        Me.rdbKharid.Size = New System.Drawing.Size(80, 17)
        Me.rdbKharid.TabIndex = 0
        Me.rdbKharid.TabStop = True
        Me.rdbKharid.Text = "سفارش کالا"
        Me.rdbKharid.UseVisualStyleBackColor = True
        '
        'rdbEstlam
        '
        Me.rdbEstlam.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rdbEstlam.AutoSize = True
        Me.rdbEstlam.Location = New System.Drawing.Point(48, 25)
        Me.rdbEstlam.Name = "rdbEstlam"
        Me.rdbEstlam.Size = New System.Drawing.Size(88, 17)
        Me.rdbEstlam.TabIndex = 1
        Me.rdbEstlam.Text = "استعلام خرید"
        Me.rdbEstlam.UseVisualStyleBackColor = True
        '
        'txtVahed
        '
        Me.txtVahed.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtVahed.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtVahed.FlatComboStyle = Component_Library.MaskTextBox.styles.Style2
        Me.txtVahed.Location = New System.Drawing.Point(331, 58)
        Me.txtVahed.MaskType = Component_Library.MaskTextBox.Type.None
        Me.txtVahed.MaxFixLength = 0
        Me.txtVahed.MaxFloatLength = 0
        Me.txtVahed.MaxLength = 80
        Me.txtVahed.MaxValue = Nothing
        Me.txtVahed.MinValue = Nothing
        Me.txtVahed.MoveWithEnter = True
        Me.txtVahed.Name = "txtVahed"
        Me.txtVahed.Size = New System.Drawing.Size(181, 21)
        Me.txtVahed.TabIndex = 2
        '
        'btnNext
        '
        Me.btnNext.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNext.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnNext.Location = New System.Drawing.Point(431, 20)
        Me.btnNext.MaskType = Component_Library.MaskButton.Type.MaskUpDown
        Me.btnNext.Name = "btnNext"
        Me.btnNext.SchemeColor = Component_Library.MaskButton.Scheme.Style2
        Me.btnNext.Size = New System.Drawing.Size(30, 22)
        Me.btnNext.TabIndex = 16
        Me.btnNext.Text = "<"
        '
        'btnPreview
        '
        Me.btnPreview.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPreview.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnPreview.Location = New System.Drawing.Point(532, 20)
        Me.btnPreview.MaskType = Component_Library.MaskButton.Type.MaskUpDown
        Me.btnPreview.Name = "btnPreview"
        Me.btnPreview.SchemeColor = Component_Library.MaskButton.Scheme.Style2
        Me.btnPreview.Size = New System.Drawing.Size(30, 22)
        Me.btnPreview.TabIndex = 15
        Me.btnPreview.Text = ">"
        '
        'txtDate
        '
        Me.txtDate.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDate.FlatComboStyle = Component_Library.PopupComboBox.styles.Style2
        Me.txtDate.Location = New System.Drawing.Point(261, 20)
        Me.txtDate.MaskType = Component_Library.MaskTextBox.Type.LongDate
        Me.txtDate.MaxLength = 32767
        Me.txtDate.MoveWithEnter = True
        Me.txtDate.Name = "txtDate"
        Me.txtDate.ReadOnly = False
        Me.txtDate.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtDate.Size = New System.Drawing.Size(108, 23)
        Me.txtDate.TabIndex = 1
        '
        'Label12
        '
        Me.Label12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(516, 62)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(99, 13)
        Me.Label12.TabIndex = 58
        Me.Label12.Text = "واحد سفارش کننده:"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(566, 24)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(48, 13)
        Me.Label6.TabIndex = 54
        Me.Label6.Text = "سفارش:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(141, 24)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(32, 13)
        Me.Label9.TabIndex = 50
        Me.Label9.Text = "مرکز:"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtMarkaz
        '
        Me.txtMarkaz.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtMarkaz.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtMarkaz.Location = New System.Drawing.Point(7, 20)
        Me.txtMarkaz.Name = "txtMarkaz"
        Me.txtMarkaz.Size = New System.Drawing.Size(131, 21)
        Me.txtMarkaz.TabIndex = 50
        Me.txtMarkaz.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtNo
        '
        Me.txtNo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtNo.FlatComboStyle = Component_Library.MaskTextBox.styles.Style2
        Me.txtNo.Location = New System.Drawing.Point(464, 20)
        Me.txtNo.MaskType = Component_Library.MaskTextBox.Type.Digit
        Me.txtNo.MaxFixLength = 0
        Me.txtNo.MaxFloatLength = 0
        Me.txtNo.MaxLength = 6
        Me.txtNo.MaxValue = Nothing
        Me.txtNo.MinValue = Nothing
        Me.txtNo.MoveWithEnter = True
        Me.txtNo.Name = "txtNo"
        Me.txtNo.Size = New System.Drawing.Size(66, 21)
        Me.txtNo.TabIndex = 0
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(375, 24)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(32, 13)
        Me.Label7.TabIndex = 55
        Me.Label7.Text = "تاريخ:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label15
        '
        Me.Label15.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label15.Location = New System.Drawing.Point(527, 353)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(2, 28)
        Me.Label15.TabIndex = 77
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 389)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(664, 22)
        Me.StatusStrip1.TabIndex = 83
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'cmdSetEdit
        '
        Me.cmdSetEdit.CommandText = "[str_SetEditSefaresh]"
        Me.cmdSetEdit.CommandType = System.Data.CommandType.StoredProcedure
        Me.cmdSetEdit.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing), New System.Data.SqlClient.SqlParameter("@S1_No", System.Data.SqlDbType.Int, 4), New System.Data.SqlClient.SqlParameter("@S1_User", System.Data.SqlDbType.Int, 4)})
        '
        'grpKalaInfo
        '
        Me.grpKalaInfo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpKalaInfo.Controls.Add(Me.lblMojodi)
        Me.grpKalaInfo.Controls.Add(Me.txtMojodi)
        Me.grpKalaInfo.Controls.Add(Me.txtLastKharid)
        Me.grpKalaInfo.Controls.Add(Me.lblLastKharid)
        Me.grpKalaInfo.ForeColor = System.Drawing.Color.ForestGreen
        Me.grpKalaInfo.Location = New System.Drawing.Point(285, 289)
        Me.grpKalaInfo.Name = "grpKalaInfo"
        Me.grpKalaInfo.Size = New System.Drawing.Size(373, 56)
        Me.grpKalaInfo.TabIndex = 85
        Me.grpKalaInfo.TabStop = False
        Me.grpKalaInfo.Text = "اطلاعات کالا"
        '
        'lblMojodi
        '
        Me.lblMojodi.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblMojodi.AutoSize = True
        Me.lblMojodi.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMojodi.ForeColor = System.Drawing.Color.Black
        Me.lblMojodi.Location = New System.Drawing.Point(307, 22)
        Me.lblMojodi.Name = "lblMojodi"
        Me.lblMojodi.Size = New System.Drawing.Size(49, 13)
        Me.lblMojodi.TabIndex = 49
        Me.lblMojodi.Text = "موجودي:"
        '
        'txtMojodi
        '
        Me.txtMojodi.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMojodi.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtMojodi.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtMojodi.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMojodi.ForeColor = System.Drawing.Color.Black
        Me.txtMojodi.Location = New System.Drawing.Point(171, 19)
        Me.txtMojodi.Name = "txtMojodi"
        Me.txtMojodi.Size = New System.Drawing.Size(132, 21)
        Me.txtMojodi.TabIndex = 0
        Me.txtMojodi.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtLastKharid
        '
        Me.txtLastKharid.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtLastKharid.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtLastKharid.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtLastKharid.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLastKharid.ForeColor = System.Drawing.Color.Black
        Me.txtLastKharid.Location = New System.Drawing.Point(6, 19)
        Me.txtLastKharid.Name = "txtLastKharid"
        Me.txtLastKharid.Size = New System.Drawing.Size(44, 21)
        Me.txtLastKharid.TabIndex = 0
        Me.txtLastKharid.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblLastKharid
        '
        Me.lblLastKharid.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblLastKharid.AutoSize = True
        Me.lblLastKharid.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLastKharid.ForeColor = System.Drawing.Color.Black
        Me.lblLastKharid.Location = New System.Drawing.Point(53, 22)
        Me.lblLastKharid.Name = "lblLastKharid"
        Me.lblLastKharid.Size = New System.Drawing.Size(90, 13)
        Me.lblLastKharid.TabIndex = 51
        Me.lblLastKharid.Text = "قيمت آخرين خريد:"
        Me.lblLastKharid.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'grpSum
        '
        Me.grpSum.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.grpSum.Controls.Add(Me.lblMab)
        Me.grpSum.Controls.Add(Me.Label5)
        Me.grpSum.Controls.Add(Me.Label3)
        Me.grpSum.ForeColor = System.Drawing.Color.ForestGreen
        Me.grpSum.Location = New System.Drawing.Point(5, 289)
        Me.grpSum.Name = "grpSum"
        Me.grpSum.Size = New System.Drawing.Size(274, 56)
        Me.grpSum.TabIndex = 87
        Me.grpSum.TabStop = False
        Me.grpSum.Text = "جمع"
        '
        'lblMab
        '
        Me.lblMab.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblMab.BackColor = System.Drawing.Color.LightGray
        Me.lblMab.Font = New System.Drawing.Font("B Yekan", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblMab.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblMab.Location = New System.Drawing.Point(15, 21)
        Me.lblMab.Name = "lblMab"
        Me.lblMab.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblMab.Size = New System.Drawing.Size(159, 21)
        Me.lblMab.TabIndex = 32
        Me.lblMab.Text = "0"
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.LightGray
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(179, 24)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(86, 14)
        Me.Label5.TabIndex = 30
        Me.Label5.Text = "جمع درخواست:"
        '
        'Label3
        '
        Me.Label3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.BackColor = System.Drawing.Color.LightGray
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label3.Location = New System.Drawing.Point(6, 18)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(263, 30)
        Me.Label3.TabIndex = 28
        '
        'lblTitle
        '
        Me.lblTitle.Color1 = System.Drawing.Color.Transparent
        Me.lblTitle.Color2 = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.lblTitle.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "tFont", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.lblTitle.DataBindings.Add(New System.Windows.Forms.Binding("TextAlign", My.MySettings.Default, "tAlign", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.lblTitle.DataBindings.Add(New System.Windows.Forms.Binding("Size", My.MySettings.Default, "tSize", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.lblTitle.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblTitle.Effect = Component_Library.CustomLabel.Effect3D.Carved
        Me.lblTitle.Font = My.MySettings.Default.tFont
        Me.lblTitle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.lblTitle.LinearGradient = Component_Library.CustomLabel.LinearGradients.Vertical
        Me.lblTitle.Location = New System.Drawing.Point(0, 0)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblTitle.Shadow = System.Drawing.Color.DimGray
        Me.lblTitle.Size = My.MySettings.Default.tSize
        Me.lblTitle.TabIndex = 84
        Me.lblTitle.Text = "سفارش کالا"
        Me.lblTitle.TextAlign = My.MySettings.Default.tAlign
        '
        'btnNew
        '
        Me.btnNew.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNew.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnNew.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNew.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.btnNew.Location = New System.Drawing.Point(284, 354)
        Me.btnNew.MaskType = Component_Library.MaskButton.Type.MaskUpDown
        Me.btnNew.Name = "btnNew"
        Me.btnNew.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnNew.SchemeColor = Component_Library.MaskButton.Scheme.Style2
        Me.btnNew.Size = New System.Drawing.Size(119, 25)
        Me.btnNew.TabIndex = 82
        Me.btnNew.Text = " سفارش جدید"
        Me.btnNew.UseVisualStyleBackColor = False
        Me.btnNew.Visible = False
        '
        'btnRowDel
        '
        Me.btnRowDel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnRowDel.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnRowDel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRowDel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.btnRowDel.Location = New System.Drawing.Point(284, 354)
        Me.btnRowDel.MaskType = Component_Library.MaskButton.Type.MaskUpDown
        Me.btnRowDel.Name = "btnRowDel"
        Me.btnRowDel.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnRowDel.SchemeColor = Component_Library.MaskButton.Scheme.Style2
        Me.btnRowDel.Size = New System.Drawing.Size(119, 25)
        Me.btnRowDel.TabIndex = 81
        Me.btnRowDel.Text = "حذف رديف"
        Me.btnRowDel.UseVisualStyleBackColor = False
        '
        'btnDelete
        '
        Me.btnDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDelete.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnDelete.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDelete.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.btnDelete.Location = New System.Drawing.Point(407, 354)
        Me.btnDelete.MaskType = Component_Library.MaskButton.Type.MaskUpDown
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnDelete.SchemeColor = Component_Library.MaskButton.Scheme.Style2
        Me.btnDelete.Size = New System.Drawing.Size(114, 25)
        Me.btnDelete.TabIndex = 79
        Me.btnDelete.Text = "حذف سفارش"
        Me.btnDelete.UseVisualStyleBackColor = False
        Me.btnDelete.Visible = False
        '
        'btnEdit
        '
        Me.btnEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEdit.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnEdit.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEdit.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.btnEdit.Location = New System.Drawing.Point(535, 354)
        Me.btnEdit.MaskType = Component_Library.MaskButton.Type.MaskUpDown
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnEdit.SchemeColor = Component_Library.MaskButton.Scheme.Style2
        Me.btnEdit.Size = New System.Drawing.Size(122, 25)
        Me.btnEdit.TabIndex = 80
        Me.btnEdit.Text = "ويرايش سفارش"
        Me.btnEdit.UseVisualStyleBackColor = False
        Me.btnEdit.Visible = False
        '
        'btnSave
        '
        Me.btnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSave.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnSave.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSave.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.btnSave.Location = New System.Drawing.Point(535, 354)
        Me.btnSave.MaskType = Component_Library.MaskButton.Type.MaskUpDown
        Me.btnSave.Name = "btnSave"
        Me.btnSave.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnSave.SchemeColor = Component_Library.MaskButton.Scheme.Style2
        Me.btnSave.Size = New System.Drawing.Size(122, 25)
        Me.btnSave.TabIndex = 76
        Me.btnSave.Text = "ذخيره درخواست"
        Me.btnSave.UseVisualStyleBackColor = False
        '
        'grdITM
        '
        Me.grdITM.AllowSorting = False
        Me.grdITM.AlternatingBackColor = System.Drawing.Color.OldLace
        Me.grdITM.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdITM.BackColor = System.Drawing.Color.OldLace
        Me.grdITM.BackgroundColor = System.Drawing.Color.LightGray
        Me.grdITM.CaptionBackColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(14, Byte), Integer))
        Me.grdITM.CaptionForeColor = System.Drawing.Color.Honeydew
        Me.grdITM.CaptionText = "اقلام کالا (F2)"
        Me.grdITM.ColumnResize = Component_Library.DataGridControl.Resize.AllRows
        Me.grdITM.DataMember = ""
        Me.grdITM.FlatMode = True
        Me.grdITM.ForeColor = System.Drawing.Color.FromArgb(CType(CType(156, Byte), Integer), CType(CType(86, Byte), Integer), CType(CType(84, Byte), Integer))
        Me.grdITM.GridLineColor = System.Drawing.Color.Tan
        Me.grdITM.HeaderBackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.grdITM.HeaderForeColor = System.Drawing.Color.White
        Me.grdITM.Location = New System.Drawing.Point(5, 157)
        Me.grdITM.MoveWithEnter = False
        Me.grdITM.Name = "grdITM"
        Me.grdITM.RowHeaderWidth = 16
        Me.grdITM.SchemeColor = Component_Library.DataGridControl.Scheme.Style1
        Me.grdITM.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(173, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.grdITM.SelectionForeColor = System.Drawing.Color.BlanchedAlmond
        Me.grdITM.SetColumnSize = CType(0, Short)
        Me.grdITM.Size = New System.Drawing.Size(655, 127)
        Me.grdITM.TabIndex = 75
        Me.grdITM.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyleControl1})
        Me.grdITM.Tip = False
        '
        'DataGridTableStyleControl1
        '
        Me.DataGridTableStyleControl1.AllowSorting = False
        Me.DataGridTableStyleControl1.AlternatingBackColor = System.Drawing.Color.GhostWhite
        Me.DataGridTableStyleControl1.BackColor = System.Drawing.Color.Honeydew
        Me.DataGridTableStyleControl1.DataGrid = Me.grdITM
        Me.DataGridTableStyleControl1.ForeColor = System.Drawing.Color.DarkGreen
        Me.DataGridTableStyleControl1.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.colRadif, Me.colKala, Me.colKalaName, Me.colVahed, Me.colNum, Me.colDateE, Me.colShrh})
        Me.DataGridTableStyleControl1.GridLineColor = System.Drawing.Color.Gainsboro
        Me.DataGridTableStyleControl1.HeaderBackColor = System.Drawing.Color.Green
        Me.DataGridTableStyleControl1.HeaderForeColor = System.Drawing.Color.WhiteSmoke
        Me.DataGridTableStyleControl1.LinkColor = System.Drawing.Color.Teal
        Me.DataGridTableStyleControl1.PreferredRowHeight = 20
        Me.DataGridTableStyleControl1.RowHeaderWidth = 16
        Me.DataGridTableStyleControl1.SchemeColor = Component_Library.DataGridTableStyleControl.Scheme.Style2
        Me.DataGridTableStyleControl1.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(65, Byte), Integer))
        Me.DataGridTableStyleControl1.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        '
        'colRadif
        '
        Me.colRadif.CellType = Component_Library.DataGridTextBoxColumnControl.txtType.C_Char
        Me.colRadif.DefaultValue = ""
        Me.colRadif.Format = ""
        Me.colRadif.FormatInfo = Nothing
        Me.colRadif.HeaderText = "ردیف"
        Me.colRadif.MappingName = "S2_Radif"
        Me.colRadif.MaskType = Component_Library.DataGridTextBoxColumnControl.Type.C_Char
        Me.colRadif.MaxFixLength = 0
        Me.colRadif.MaxFloatLength = 0
        Me.colRadif.MaxLength = 32767
        Me.colRadif.NullText = ""
        Me.colRadif.ReadOnly = True
        Me.colRadif.txt = ""
        Me.colRadif.Width = 45
        '
        'colKala
        '
        Me.colKala.CellType = Component_Library.DataGridTextBoxColumnControl.txtType.C_Int
        Me.colKala.DefaultValue = ""
        Me.colKala.Format = ""
        Me.colKala.FormatInfo = Nothing
        Me.colKala.HeaderText = "کد کالا"
        Me.colKala.MappingName = "S2_Kala"
        Me.colKala.MaskType = Component_Library.DataGridTextBoxColumnControl.Type.C_Int
        Me.colKala.MaxFixLength = 0
        Me.colKala.MaxFloatLength = 0
        Me.colKala.MaxLength = 6
        Me.colKala.NullText = ""
        Me.colKala.txt = ""
        Me.colKala.Width = 120
        '
        'colKalaName
        '
        Me.colKalaName.CellType = Component_Library.DataGridTextBoxColumnControl.txtType.C_Char
        Me.colKalaName.DefaultValue = ""
        Me.colKalaName.Format = ""
        Me.colKalaName.FormatInfo = Nothing
        Me.colKalaName.HeaderText = "نام کالا"
        Me.colKalaName.MappingName = "K_Name"
        Me.colKalaName.MaskType = Component_Library.DataGridTextBoxColumnControl.Type.C_Char
        Me.colKalaName.MaxFixLength = 0
        Me.colKalaName.MaxFloatLength = 0
        Me.colKalaName.MaxLength = 32767
        Me.colKalaName.NullText = ""
        Me.colKalaName.ReadOnly = True
        Me.colKalaName.txt = ""
        Me.colKalaName.Width = 18
        '
        'colVahed
        '
        Me.colVahed.CellType = Component_Library.DataGridTextBoxColumnControl.txtType.C_Char
        Me.colVahed.DefaultValue = ""
        Me.colVahed.Format = ""
        Me.colVahed.FormatInfo = Nothing
        Me.colVahed.HeaderText = "واحد"
        Me.colVahed.MappingName = "K_Vahed"
        Me.colVahed.MaskType = Component_Library.DataGridTextBoxColumnControl.Type.C_Char
        Me.colVahed.MaxFixLength = 0
        Me.colVahed.MaxFloatLength = 0
        Me.colVahed.MaxLength = 32767
        Me.colVahed.ReadOnly = True
        Me.colVahed.txt = ""
        Me.colVahed.Width = 75
        '
        'colNum
        '
        Me.colNum.CellType = Component_Library.DataGridTextBoxColumnControl.txtType.C_Char
        Me.colNum.DefaultValue = ""
        Me.colNum.Format = ""
        Me.colNum.FormatInfo = Nothing
        Me.colNum.HeaderText = "مقدار سفارش"
        Me.colNum.MappingName = "S2_Num"
        Me.colNum.MaskType = Component_Library.DataGridTextBoxColumnControl.Type.C_Float
        Me.colNum.MaxFixLength = 0
        Me.colNum.MaxFloatLength = 0
        Me.colNum.MaxLength = 10
        Me.colNum.NullText = ""
        Me.colNum.txt = ""
        Me.colNum.Width = 80
        '
        'colDateE
        '
        Me.colDateE.CellType = Component_Library.DataGridTextBoxColumnControl.txtType.C_Date
        Me.colDateE.DefaultValue = ""
        Me.colDateE.Format = ""
        Me.colDateE.FormatInfo = Nothing
        Me.colDateE.HeaderText = "تحویل"
        Me.colDateE.MappingName = "S2_DateE"
        Me.colDateE.MaskType = Component_Library.DataGridTextBoxColumnControl.Type.C_Char
        Me.colDateE.MaxFixLength = 0
        Me.colDateE.MaxFloatLength = 0
        Me.colDateE.MaxLength = 32767
        Me.colDateE.NullText = "____/__/__"
        Me.colDateE.txt = ""
        Me.colDateE.Width = 85
        '
        'colShrh
        '
        Me.colShrh.CellType = Component_Library.DataGridTextBoxColumnControl.txtType.C_Char
        Me.colShrh.DefaultValue = ""
        Me.colShrh.Format = ""
        Me.colShrh.FormatInfo = Nothing
        Me.colShrh.HeaderText = "ملاحظات"
        Me.colShrh.MappingName = "S2_Shrh"
        Me.colShrh.MaskType = Component_Library.DataGridTextBoxColumnControl.Type.C_Char
        Me.colShrh.MaxFixLength = 0
        Me.colShrh.MaxFloatLength = 0
        Me.colShrh.MaxLength = 190
        Me.colShrh.NullText = ""
        Me.colShrh.txt = ""
        Me.colShrh.Width = 190
        '
        'btnRowNew
        '
        Me.btnRowNew.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnRowNew.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnRowNew.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRowNew.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.btnRowNew.Location = New System.Drawing.Point(407, 354)
        Me.btnRowNew.MaskType = Component_Library.MaskButton.Type.MaskUpDown
        Me.btnRowNew.Name = "btnRowNew"
        Me.btnRowNew.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnRowNew.SchemeColor = Component_Library.MaskButton.Scheme.Style2
        Me.btnRowNew.Size = New System.Drawing.Size(114, 25)
        Me.btnRowNew.TabIndex = 78
        Me.btnRowNew.Text = "رديف جديد"
        Me.btnRowNew.UseVisualStyleBackColor = False
        '
        'strSefaresh
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.ClientSize = New System.Drawing.Size(664, 411)
        Me.Controls.Add(Me.grpSum)
        Me.Controls.Add(Me.grpKalaInfo)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.btnNew)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.btnRowDel)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnEdit)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.grdITM)
        Me.Controls.Add(Me.grpTitle)
        Me.Controls.Add(Me.btnRowNew)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "xFont", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Font = My.MySettings.Default.xFont
        Me.MinimizeBox = False
        Me.Name = "strSefaresh"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "strSefaresh"
        Me.grpTitle.ResumeLayout(False)
        Me.grpTitle.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.grpKalaInfo.ResumeLayout(False)
        Me.grpKalaInfo.PerformLayout()
        Me.grpSum.ResumeLayout(False)
        Me.grpSum.PerformLayout()
        CType(Me.grdITM, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents grpTitle As System.Windows.Forms.GroupBox
    Friend WithEvents btnNext As Component_Library.MaskButton
    Friend WithEvents btnPreview As Component_Library.MaskButton
    Friend WithEvents txtDate As Component_Library.PopupComboBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtMarkaz As System.Windows.Forms.Label
    Friend WithEvents txtNo As Component_Library.MaskTextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents grdITM As Component_Library.DataGridControl
    Friend WithEvents txtVahed As Component_Library.MaskTextBox
    Friend WithEvents btnNew As Component_Library.MaskButton
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents btnRowDel As Component_Library.MaskButton
    Friend WithEvents btnRowNew As Component_Library.MaskButton
    Friend WithEvents btnDelete As Component_Library.MaskButton
    Friend WithEvents btnEdit As Component_Library.MaskButton
    Friend WithEvents btnSave As Component_Library.MaskButton
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents DataGridTableStyleControl1 As Component_Library.DataGridTableStyleControl
    Friend WithEvents colRadif As Component_Library.DataGridTextBoxColumnControl
    Friend WithEvents lblTitle As Component_Library.CustomLabel
    Friend WithEvents colKala As Component_Library.DataGridTextBoxColumnControl
    Friend WithEvents colKalaName As Component_Library.DataGridTextBoxColumnControl
    Friend WithEvents colVahed As Component_Library.DataGridTextBoxColumnControl
    Friend WithEvents colNum As Component_Library.DataGridTextBoxColumnControl
    Friend WithEvents colShrh As Component_Library.DataGridTextBoxColumnControl
    Friend WithEvents rdbEstlam As System.Windows.Forms.RadioButton
    Friend WithEvents rdbKharid As System.Windows.Forms.RadioButton
    Friend WithEvents grpKalaInfo As System.Windows.Forms.GroupBox
    Friend WithEvents txtLastKharid As System.Windows.Forms.Label
    Friend WithEvents lblLastKharid As System.Windows.Forms.Label
    Friend WithEvents txtMojodi As System.Windows.Forms.Label
    Friend WithEvents lblMojodi As System.Windows.Forms.Label
    Friend WithEvents cmdSetEdit As System.Data.SqlClient.SqlCommand
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents grpSum As System.Windows.Forms.GroupBox
    Friend WithEvents lblMab As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents colDateE As Component_Library.DataGridTextBoxColumnControl
    Friend WithEvents txtForoshande As Component_Library.MaskTextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
