<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class misKalaFOC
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
        Me.txtAnbarName = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtAnbar = New Component_Library.PopupComboBox
        Me.txtDateFrom = New Component_Library.PopupComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtGrpNameTo = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtGrpTo = New Component_Library.PopupComboBox
        Me.txtGrpNameFrom = New System.Windows.Forms.Label
        Me.txtDateTo = New Component_Library.PopupComboBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.txtGrpFrom = New Component_Library.PopupComboBox
        Me.grd = New Component_Library.DataGridControl
        Me.DataGridTableStyleControl1 = New Component_Library.DataGridTableStyleControl
        Me.colRadif = New Component_Library.DataGridRowSelectedColumnControl
        Me.colCode = New Component_Library.DataGridRowSelectedColumnControl
        Me.colName = New Component_Library.DataGridRowSelectedColumnControl
        Me.colNumVarede = New Component_Library.DataGridRowSelectedColumnControl
        Me.colSumVarede = New Component_Library.DataGridRowSelectedColumnControl
        Me.colNumForoosh = New Component_Library.DataGridRowSelectedColumnControl
        Me.colSumForosh = New Component_Library.DataGridRowSelectedColumnControl
        Me.StatusBar = New System.Windows.Forms.StatusBar
        Me.lblTitle = New Component_Library.CustomLabel
        Me.DataGridTextBoxColumnControl7 = New Component_Library.DataGridTextBoxColumnControl
        Me.btnOK = New Component_Library.MaskButton
        Me.grpTitle.SuspendLayout()
        CType(Me.grd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grpTitle
        '
        Me.grpTitle.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpTitle.Controls.Add(Me.txtAnbarName)
        Me.grpTitle.Controls.Add(Me.Label5)
        Me.grpTitle.Controls.Add(Me.txtAnbar)
        Me.grpTitle.Controls.Add(Me.txtDateFrom)
        Me.grpTitle.Controls.Add(Me.Label3)
        Me.grpTitle.Controls.Add(Me.txtGrpNameTo)
        Me.grpTitle.Controls.Add(Me.Label2)
        Me.grpTitle.Controls.Add(Me.txtGrpTo)
        Me.grpTitle.Controls.Add(Me.txtGrpNameFrom)
        Me.grpTitle.Controls.Add(Me.txtDateTo)
        Me.grpTitle.Controls.Add(Me.Label4)
        Me.grpTitle.Controls.Add(Me.Label12)
        Me.grpTitle.Controls.Add(Me.txtGrpFrom)
        Me.grpTitle.ForeColor = System.Drawing.Color.Black
        Me.grpTitle.Location = New System.Drawing.Point(8, 39)
        Me.grpTitle.Name = "grpTitle"
        Me.grpTitle.Size = New System.Drawing.Size(679, 108)
        Me.grpTitle.TabIndex = 0
        Me.grpTitle.TabStop = False
        '
        'txtAnbarName
        '
        Me.txtAnbarName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAnbarName.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtAnbarName.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtAnbarName.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.txtAnbarName.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.txtAnbarName.Location = New System.Drawing.Point(308, 77)
        Me.txtAnbarName.Name = "txtAnbarName"
        Me.txtAnbarName.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtAnbarName.Size = New System.Drawing.Size(214, 21)
        Me.txtAnbarName.TabIndex = 73
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(619, 82)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(28, 13)
        Me.Label5.TabIndex = 72
        Me.Label5.Text = "انبار:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtAnbar
        '
        Me.txtAnbar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAnbar.FlatComboStyle = Component_Library.PopupComboBox.styles.Flat
        Me.txtAnbar.Location = New System.Drawing.Point(525, 76)
        Me.txtAnbar.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtAnbar.MaxLength = 6
        Me.txtAnbar.MoveWithEnter = True
        Me.txtAnbar.Name = "txtAnbar"
        Me.txtAnbar.ReadOnly = False
        Me.txtAnbar.Size = New System.Drawing.Size(91, 23)
        Me.txtAnbar.TabIndex = 71
        '
        'txtDateFrom
        '
        Me.txtDateFrom.FlatComboStyle = Component_Library.PopupComboBox.styles.Flat
        Me.txtDateFrom.Location = New System.Drawing.Point(6, 18)
        Me.txtDateFrom.MaskType = Component_Library.MaskTextBox.Type.LongDate
        Me.txtDateFrom.MaxLength = 6
        Me.txtDateFrom.MoveWithEnter = False
        Me.txtDateFrom.Name = "txtDateFrom"
        Me.txtDateFrom.ReadOnly = False
        Me.txtDateFrom.Size = New System.Drawing.Size(100, 23)
        Me.txtDateFrom.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(107, 23)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(42, 13)
        Me.Label3.TabIndex = 70
        Me.Label3.Text = "از تاریخ:"
        '
        'txtGrpNameTo
        '
        Me.txtGrpNameTo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtGrpNameTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtGrpNameTo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtGrpNameTo.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.txtGrpNameTo.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.txtGrpNameTo.Location = New System.Drawing.Point(308, 47)
        Me.txtGrpNameTo.Name = "txtGrpNameTo"
        Me.txtGrpNameTo.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtGrpNameTo.Size = New System.Drawing.Size(214, 21)
        Me.txtGrpNameTo.TabIndex = 68
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(619, 52)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(17, 13)
        Me.Label2.TabIndex = 67
        Me.Label2.Text = "تا:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtGrpTo
        '
        Me.txtGrpTo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtGrpTo.FlatComboStyle = Component_Library.PopupComboBox.styles.Flat
        Me.txtGrpTo.Location = New System.Drawing.Point(525, 47)
        Me.txtGrpTo.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtGrpTo.MaxLength = 6
        Me.txtGrpTo.MoveWithEnter = True
        Me.txtGrpTo.Name = "txtGrpTo"
        Me.txtGrpTo.ReadOnly = False
        Me.txtGrpTo.Size = New System.Drawing.Size(91, 23)
        Me.txtGrpTo.TabIndex = 1
        '
        'txtGrpNameFrom
        '
        Me.txtGrpNameFrom.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtGrpNameFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtGrpNameFrom.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtGrpNameFrom.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.txtGrpNameFrom.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.txtGrpNameFrom.Location = New System.Drawing.Point(308, 18)
        Me.txtGrpNameFrom.Name = "txtGrpNameFrom"
        Me.txtGrpNameFrom.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtGrpNameFrom.Size = New System.Drawing.Size(214, 21)
        Me.txtGrpNameFrom.TabIndex = 65
        '
        'txtDateTo
        '
        Me.txtDateTo.FlatComboStyle = Component_Library.PopupComboBox.styles.Flat
        Me.txtDateTo.Location = New System.Drawing.Point(6, 47)
        Me.txtDateTo.MaskType = Component_Library.MaskTextBox.Type.LongDate
        Me.txtDateTo.MaxLength = 6
        Me.txtDateTo.MoveWithEnter = False
        Me.txtDateTo.Name = "txtDateTo"
        Me.txtDateTo.ReadOnly = False
        Me.txtDateTo.Size = New System.Drawing.Size(100, 23)
        Me.txtDateTo.TabIndex = 3
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(108, 52)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(17, 13)
        Me.Label4.TabIndex = 64
        Me.Label4.Text = "تا:"
        '
        'Label12
        '
        Me.Label12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(619, 23)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(41, 13)
        Me.Label12.TabIndex = 62
        Me.Label12.Text = "از گروه:"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtGrpFrom
        '
        Me.txtGrpFrom.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtGrpFrom.FlatComboStyle = Component_Library.PopupComboBox.styles.Flat
        Me.txtGrpFrom.Location = New System.Drawing.Point(525, 18)
        Me.txtGrpFrom.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtGrpFrom.MaxLength = 6
        Me.txtGrpFrom.MoveWithEnter = True
        Me.txtGrpFrom.Name = "txtGrpFrom"
        Me.txtGrpFrom.ReadOnly = False
        Me.txtGrpFrom.Size = New System.Drawing.Size(91, 23)
        Me.txtGrpFrom.TabIndex = 0
        '
        'grd
        '
        Me.grd.AlternatingBackColor = System.Drawing.Color.GhostWhite
        Me.grd.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grd.BackColor = System.Drawing.Color.Honeydew
        Me.grd.BackgroundColor = System.Drawing.Color.LightGray
        Me.grd.CaptionBackColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(14, Byte), Integer))
        Me.grd.CaptionForeColor = System.Drawing.Color.Honeydew
        Me.grd.CaptionText = "ردیف های انبار (F2)"
        Me.grd.ColumnResize = 2
        Me.grd.DataMember = ""
        Me.grd.FlatMode = True
        Me.grd.ForeColor = System.Drawing.Color.DarkGreen
        Me.grd.GridLineColor = System.Drawing.Color.Gainsboro
        Me.grd.HeaderBackColor = System.Drawing.Color.Green
        Me.grd.HeaderForeColor = System.Drawing.Color.WhiteSmoke
        Me.grd.LinkColor = System.Drawing.Color.Teal
        Me.grd.Location = New System.Drawing.Point(7, 153)
        Me.grd.MoveWithEnter = True
        Me.grd.Name = "grd"
        Me.grd.ReadOnly = True
        Me.grd.RowHeaderWidth = 16
        Me.grd.SchemeColor = Component_Library.DataGridControl.Scheme.Web
        Me.grd.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(65, Byte), Integer))
        Me.grd.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.grd.SetColumnSize = 0
        Me.grd.Size = New System.Drawing.Size(680, 233)
        Me.grd.TabIndex = 1
        Me.grd.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyleControl1})
        Me.grd.Tip = False
        '
        'DataGridTableStyleControl1
        '
        Me.DataGridTableStyleControl1.AlternatingBackColor = System.Drawing.Color.GhostWhite
        Me.DataGridTableStyleControl1.BackColor = System.Drawing.Color.Honeydew
        Me.DataGridTableStyleControl1.DataGrid = Me.grd
        Me.DataGridTableStyleControl1.ForeColor = System.Drawing.Color.DarkGreen
        Me.DataGridTableStyleControl1.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.colRadif, Me.colCode, Me.colName, Me.colNumVarede, Me.colSumVarede, Me.colNumForoosh, Me.colSumForosh})
        Me.DataGridTableStyleControl1.GridLineColor = System.Drawing.Color.Gainsboro
        Me.DataGridTableStyleControl1.HeaderBackColor = System.Drawing.Color.Green
        Me.DataGridTableStyleControl1.HeaderForeColor = System.Drawing.Color.WhiteSmoke
        Me.DataGridTableStyleControl1.LinkColor = System.Drawing.Color.Teal
        Me.DataGridTableStyleControl1.RowHeaderWidth = 16
        Me.DataGridTableStyleControl1.SchemeColor = Component_Library.DataGridTableStyleControl.Scheme.Web
        Me.DataGridTableStyleControl1.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(65, Byte), Integer))
        Me.DataGridTableStyleControl1.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        '
        'colRadif
        '
        Me.colRadif.Format = ""
        Me.colRadif.FormatInfo = Nothing
        Me.colRadif.HeaderText = "ردیف"
        Me.colRadif.MappingName = "Radif"
        Me.colRadif.NullText = ""
        Me.colRadif.ReadOnly = True
        Me.colRadif.Width = 40
        '
        'colCode
        '
        Me.colCode.Format = ""
        Me.colCode.FormatInfo = Nothing
        Me.colCode.HeaderText = "کد کالا"
        Me.colCode.MappingName = "K_Code"
        Me.colCode.NullText = ""
        Me.colCode.ReadOnly = True
        Me.colCode.Width = 70
        '
        'colName
        '
        Me.colName.Format = ""
        Me.colName.FormatInfo = Nothing
        Me.colName.HeaderText = "نام کالا"
        Me.colName.MappingName = "K_Name"
        Me.colName.NullText = ""
        Me.colName.ReadOnly = True
        Me.colName.Width = 170
        '
        'colNumVarede
        '
        Me.colNumVarede.Format = ""
        Me.colNumVarede.FormatInfo = Nothing
        Me.colNumVarede.HeaderText = "تعداد خرید"
        Me.colNumVarede.MappingName = "NumVarede"
        Me.colNumVarede.NullText = "0"
        Me.colNumVarede.Width = 110
        '
        'colSumVarede
        '
        Me.colSumVarede.Format = "###,###.###"
        Me.colSumVarede.FormatInfo = Nothing
        Me.colSumVarede.HeaderText = "قیمت خرید"
        Me.colSumVarede.MappingName = "MidVarede"
        Me.colSumVarede.NullText = "0"
        Me.colSumVarede.Width = 120
        '
        'colNumForoosh
        '
        Me.colNumForoosh.Format = ""
        Me.colNumForoosh.FormatInfo = Nothing
        Me.colNumForoosh.HeaderText = "تعداد فروش"
        Me.colNumForoosh.MappingName = "NumForoosh"
        Me.colNumForoosh.NullText = "0"
        Me.colNumForoosh.Width = 110
        '
        'colSumForosh
        '
        Me.colSumForosh.Format = "###,###.###"
        Me.colSumForosh.FormatInfo = Nothing
        Me.colSumForosh.HeaderText = "قیمت فروش"
        Me.colSumForosh.MappingName = "MidForosh"
        Me.colSumForosh.NullText = "0"
        Me.colSumForosh.Width = 120
        '
        'StatusBar
        '
        Me.StatusBar.Location = New System.Drawing.Point(0, 424)
        Me.StatusBar.Name = "StatusBar"
        Me.StatusBar.ShowPanels = True
        Me.StatusBar.Size = New System.Drawing.Size(695, 22)
        Me.StatusBar.TabIndex = 6
        '
        'lblTitle
        '
        Me.lblTitle.Color1 = System.Drawing.Color.Transparent
        Me.lblTitle.Color2 = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.lblTitle.DataBindings.Add(New System.Windows.Forms.Binding("TextAlign", My.MySettings.Default, "tAlign", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.lblTitle.DataBindings.Add(New System.Windows.Forms.Binding("Size", My.MySettings.Default, "tSize", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.lblTitle.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "tFont", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.lblTitle.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblTitle.Effect = Component_Library.CustomLabel.Effect3D.Glow
        Me.lblTitle.Font = My.MySettings.Default.tFont
        Me.lblTitle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.lblTitle.LinearGradient = Component_Library.CustomLabel.LinearGradients.Vertical
        Me.lblTitle.Location = New System.Drawing.Point(0, 0)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblTitle.Shadow = System.Drawing.Color.DimGray
        Me.lblTitle.Size = My.MySettings.Default.tSize
        Me.lblTitle.TabIndex = 73
        Me.lblTitle.Text = "آمار خرید و فروش"
        Me.lblTitle.TextAlign = My.MySettings.Default.tAlign
        '
        'DataGridTextBoxColumnControl7
        '
        Me.DataGridTextBoxColumnControl7.CellType = Component_Library.DataGridTextBoxColumnControl.txtType.Normal
        Me.DataGridTextBoxColumnControl7.DefaultValue = ""
        Me.DataGridTextBoxColumnControl7.Format = ""
        Me.DataGridTextBoxColumnControl7.FormatInfo = Nothing
        Me.DataGridTextBoxColumnControl7.MaskType = Component_Library.DataGridTextBoxColumnControl.Type.NoSymbol
        Me.DataGridTextBoxColumnControl7.MaxFixLength = 0
        Me.DataGridTextBoxColumnControl7.MaxFloatLength = 0
        Me.DataGridTextBoxColumnControl7.MaxLength = 32767
        Me.DataGridTextBoxColumnControl7.txt = ""
        Me.DataGridTextBoxColumnControl7.Width = 75
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnOK.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.btnOK.Location = New System.Drawing.Point(489, 392)
        Me.btnOK.MaskType = Component_Library.MaskButton.Type.None
        Me.btnOK.Name = "btnOK"
        Me.btnOK.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnOK.SchemeColor = Component_Library.MaskButton.Scheme.YellowOrange
        Me.btnOK.Size = New System.Drawing.Size(198, 26)
        Me.btnOK.TabIndex = 74
        Me.btnOK.Text = "F2 :نمایش اطلاعات"
        Me.btnOK.UseVisualStyleBackColor = False
        '
        'misKalaFOC
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(695, 446)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.StatusBar)
        Me.Controls.Add(Me.grd)
        Me.Controls.Add(Me.grpTitle)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "xFont", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Font = My.MySettings.Default.xFont
        Me.ForeColor = System.Drawing.Color.Maroon
        Me.KeyPreview = True
        Me.Location = New System.Drawing.Point(426, 408)
        Me.Name = "misKalaFOC"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowInTaskbar = False
        Me.Text = "آمار خرید و فروش"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.grpTitle.ResumeLayout(False)
        Me.grpTitle.PerformLayout()
        CType(Me.grd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents StatusBar As System.Windows.Forms.StatusBar
    Friend WithEvents grd As Component_Library.DataGridControl
    Friend WithEvents grpTitle As System.Windows.Forms.GroupBox
    Friend WithEvents lblTitle As Component_Library.CustomLabel
    Friend WithEvents DataGridTextBoxColumnControl7 As Component_Library.DataGridTextBoxColumnControl
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtGrpFrom As Component_Library.PopupComboBox
    Friend WithEvents txtDateTo As Component_Library.PopupComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents DataGridTableStyleControl1 As Component_Library.DataGridTableStyleControl
    Friend WithEvents colCode As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents colName As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents colRadif As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents txtGrpNameFrom As System.Windows.Forms.Label
    Friend WithEvents btnOK As Component_Library.MaskButton
    Friend WithEvents txtGrpNameTo As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtGrpTo As Component_Library.PopupComboBox
    Friend WithEvents txtDateFrom As Component_Library.PopupComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtAnbarName As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtAnbar As Component_Library.PopupComboBox
    Friend WithEvents colNumVarede As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents colSumVarede As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents colNumForoosh As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents colSumForosh As Component_Library.DataGridRowSelectedColumnControl

End Class
