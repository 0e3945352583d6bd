<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class misCheck
    Inherits الماس.clsForm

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
        Me.txtDateFrom = New Component_Library.PopupComboBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.txtDateTo = New Component_Library.PopupComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.cmbCheck = New Component_Library.PopupComboBox
        Me.grdCbtAnbar = New Component_Library.DataGridControl
        Me.DataGridTableStyleControl1 = New Component_Library.DataGridTableStyleControl
        Me.colRadif = New Component_Library.DataGridRowSelectedColumnControl
        Me.colBNo = New Component_Library.DataGridRowSelectedColumnControl
        Me.colBName = New Component_Library.DataGridRowSelectedColumnControl
        Me.colDate = New Component_Library.DataGridRowSelectedColumnControl
        Me.colCode = New Component_Library.DataGridRowSelectedColumnControl
        Me.colMab = New Component_Library.FormattableTextBoxColumn
        Me.colName = New Component_Library.DataGridRowSelectedColumnControl
        Me.colBnkShob = New Component_Library.DataGridRowSelectedColumnControl
        Me.colSanad = New Component_Library.DataGridRowSelectedColumnControl
        Me.colPrsn = New Component_Library.FormattableTextBoxColumn
        Me.StatusBar = New System.Windows.Forms.StatusBar
        Me.lblTitle = New Component_Library.CustomLabel
        Me.DataGridTextBoxColumnControl7 = New Component_Library.DataGridTextBoxColumnControl
        Me.grpTitle.SuspendLayout()
        CType(Me.grdCbtAnbar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grpTitle
        '
        Me.grpTitle.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpTitle.Controls.Add(Me.txtDateFrom)
        Me.grpTitle.Controls.Add(Me.Label12)
        Me.grpTitle.Controls.Add(Me.txtDateTo)
        Me.grpTitle.Controls.Add(Me.Label1)
        Me.grpTitle.Controls.Add(Me.Label4)
        Me.grpTitle.Controls.Add(Me.cmbCheck)
        Me.grpTitle.ForeColor = System.Drawing.Color.Black
        Me.grpTitle.Location = New System.Drawing.Point(8, 36)
        Me.grpTitle.Name = "grpTitle"
        Me.grpTitle.Size = New System.Drawing.Size(677, 64)
        Me.grpTitle.TabIndex = 0
        Me.grpTitle.TabStop = False
        '
        'txtDateFrom
        '
        Me.txtDateFrom.FlatComboStyle = Component_Library.PopupComboBox.styles.Flat
        Me.txtDateFrom.Location = New System.Drawing.Point(164, 24)
        Me.txtDateFrom.MaskType = Component_Library.MaskTextBox.Type.LongDate
        Me.txtDateFrom.MaxLength = 6
        Me.txtDateFrom.MoveWithEnter = False
        Me.txtDateFrom.Name = "txtDateFrom"
        Me.txtDateFrom.ReadOnly = False
        Me.txtDateFrom.Size = New System.Drawing.Size(100, 23)
        Me.txtDateFrom.TabIndex = 1
        '
        'Label12
        '
        Me.Label12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(586, 27)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(62, 13)
        Me.Label12.TabIndex = 62
        Me.Label12.Text = "شماره چک:"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtDateTo
        '
        Me.txtDateTo.FlatComboStyle = Component_Library.PopupComboBox.styles.Flat
        Me.txtDateTo.Location = New System.Drawing.Point(12, 23)
        Me.txtDateTo.MaskType = Component_Library.MaskTextBox.Type.LongDate
        Me.txtDateTo.MaxLength = 6
        Me.txtDateTo.MoveWithEnter = False
        Me.txtDateTo.Name = "txtDateTo"
        Me.txtDateTo.ReadOnly = False
        Me.txtDateTo.Size = New System.Drawing.Size(100, 23)
        Me.txtDateTo.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(263, 27)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(42, 13)
        Me.Label1.TabIndex = 66
        Me.Label1.Text = "از تاریخ:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(114, 26)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(41, 13)
        Me.Label4.TabIndex = 64
        Me.Label4.Text = "تا تاریخ:"
        '
        'cmbCheck
        '
        Me.cmbCheck.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbCheck.FlatComboStyle = Component_Library.PopupComboBox.styles.Flat
        Me.cmbCheck.Location = New System.Drawing.Point(399, 23)
        Me.cmbCheck.MaskType = Component_Library.MaskTextBox.Type.Digit
        Me.cmbCheck.MaxLength = 8
        Me.cmbCheck.MoveWithEnter = False
        Me.cmbCheck.Name = "cmbCheck"
        Me.cmbCheck.ReadOnly = False
        Me.cmbCheck.Size = New System.Drawing.Size(184, 23)
        Me.cmbCheck.TabIndex = 0
        '
        'grdCbtAnbar
        '
        Me.grdCbtAnbar.AlternatingBackColor = System.Drawing.Color.Lavender
        Me.grdCbtAnbar.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdCbtAnbar.BackColor = System.Drawing.Color.WhiteSmoke
        Me.grdCbtAnbar.BackgroundColor = System.Drawing.Color.LightGray
        Me.grdCbtAnbar.CaptionBackColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(14, Byte), Integer))
        Me.grdCbtAnbar.CaptionForeColor = System.Drawing.Color.Honeydew
        Me.grdCbtAnbar.CaptionText = "ردیف های چک(F2)"
        Me.grdCbtAnbar.ColumnResize = -1
        Me.grdCbtAnbar.DataMember = ""
        Me.grdCbtAnbar.FlatMode = True
        Me.grdCbtAnbar.ForeColor = System.Drawing.Color.MidnightBlue
        Me.grdCbtAnbar.GridLineColor = System.Drawing.Color.Gainsboro
        Me.grdCbtAnbar.HeaderBackColor = System.Drawing.Color.MidnightBlue
        Me.grdCbtAnbar.HeaderForeColor = System.Drawing.Color.WhiteSmoke
        Me.grdCbtAnbar.LinkColor = System.Drawing.Color.Navy
        Me.grdCbtAnbar.Location = New System.Drawing.Point(7, 108)
        Me.grdCbtAnbar.MoveWithEnter = True
        Me.grdCbtAnbar.Name = "grdCbtAnbar"
        Me.grdCbtAnbar.RowHeaderWidth = 16
        Me.grdCbtAnbar.SchemeColor = Component_Library.DataGridControl.Scheme.Scheme1
        Me.grdCbtAnbar.SelectionBackColor = System.Drawing.Color.CadetBlue
        Me.grdCbtAnbar.SelectionForeColor = System.Drawing.Color.WhiteSmoke
        Me.grdCbtAnbar.SetColumnSize = 0
        Me.grdCbtAnbar.Size = New System.Drawing.Size(680, 298)
        Me.grdCbtAnbar.TabIndex = 1
        Me.grdCbtAnbar.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyleControl1})
        Me.grdCbtAnbar.Tip = False
        '
        'DataGridTableStyleControl1
        '
        Me.DataGridTableStyleControl1.AlternatingBackColor = System.Drawing.Color.GhostWhite
        Me.DataGridTableStyleControl1.BackColor = System.Drawing.Color.Honeydew
        Me.DataGridTableStyleControl1.DataGrid = Me.grdCbtAnbar
        Me.DataGridTableStyleControl1.ForeColor = System.Drawing.Color.DarkGreen
        Me.DataGridTableStyleControl1.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.colRadif, Me.colBNo, Me.colBName, Me.colDate, Me.colCode, Me.colMab, Me.colName, Me.colBnkShob, Me.colSanad, Me.colPrsn})
        Me.DataGridTableStyleControl1.GridLineColor = System.Drawing.Color.Gainsboro
        Me.DataGridTableStyleControl1.HeaderBackColor = System.Drawing.Color.Green
        Me.DataGridTableStyleControl1.HeaderForeColor = System.Drawing.Color.WhiteSmoke
        Me.DataGridTableStyleControl1.LinkColor = System.Drawing.Color.Teal
        Me.DataGridTableStyleControl1.RowHeaderWidth = 16
        Me.DataGridTableStyleControl1.SchemeColor = Component_Library.DataGridTableStyleControl.Scheme.Scheme3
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
        Me.colRadif.Width = 30
        '
        'colBNo
        '
        Me.colBNo.Format = ""
        Me.colBNo.FormatInfo = Nothing
        Me.colBNo.HeaderText = "برگه"
        Me.colBNo.MappingName = "BNo"
        Me.colBNo.NullText = ""
        Me.colBNo.ReadOnly = True
        Me.colBNo.Width = 50
        '
        'colBName
        '
        Me.colBName.Format = ""
        Me.colBName.FormatInfo = Nothing
        Me.colBName.HeaderText = "نوع برگه"
        Me.colBName.MappingName = "BName"
        Me.colBName.NullText = ""
        Me.colBName.ReadOnly = True
        Me.colBName.Width = 90
        '
        'colDate
        '
        Me.colDate.Format = ""
        Me.colDate.FormatInfo = Nothing
        Me.colDate.HeaderText = "تاریخ چک"
        Me.colDate.MappingName = "C_DateC"
        Me.colDate.NullText = ""
        Me.colDate.ReadOnly = True
        Me.colDate.Width = 70
        '
        'colCode
        '
        Me.colCode.Format = ""
        Me.colCode.FormatInfo = Nothing
        Me.colCode.HeaderText = "شماره چک"
        Me.colCode.MappingName = "C_Check"
        Me.colCode.NullText = ""
        Me.colCode.ReadOnly = True
        Me.colCode.Width = 70
        '
        'colMab
        '
        Me.colMab.Format = "###,###.###"
        Me.colMab.FormatInfo = Nothing
        Me.colMab.HeaderText = "مبلغ چک"
        Me.colMab.MappingName = "Mab"
        Me.colMab.NullText = ""
        Me.colMab.ReadOnly = True
        Me.colMab.Width = 75
        '
        'colName
        '
        Me.colName.Format = ""
        Me.colName.FormatInfo = Nothing
        Me.colName.HeaderText = "وضعیت چک"
        Me.colName.MappingName = "C_KindName"
        Me.colName.NullText = ""
        Me.colName.ReadOnly = True
        Me.colName.Width = 75
        '
        'colBnkShob
        '
        Me.colBnkShob.Format = ""
        Me.colBnkShob.FormatInfo = Nothing
        Me.colBnkShob.HeaderText = "نام بانک/شعبه"
        Me.colBnkShob.MappingName = "C_BnkShobe"
        Me.colBnkShob.NullText = ""
        Me.colBnkShob.ReadOnly = True
        Me.colBnkShob.Width = 65
        '
        'colSanad
        '
        Me.colSanad.Format = ""
        Me.colSanad.FormatInfo = Nothing
        Me.colSanad.HeaderText = "حسابداری"
        Me.colSanad.MappingName = "C_Sanad"
        Me.colSanad.NullText = ""
        Me.colSanad.ReadOnly = True
        Me.colSanad.Width = 50
        '
        'colPrsn
        '
        Me.colPrsn.Format = ""
        Me.colPrsn.FormatInfo = Nothing
        Me.colPrsn.HeaderText = "نام شخص"
        Me.colPrsn.MappingName = "Name"
        Me.colPrsn.NullText = ""
        Me.colPrsn.Width = 103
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
        Me.lblTitle.Effect = Component_Library.CustomLabel.Effect3D.Smudge
        Me.lblTitle.Font = My.MySettings.Default.tFont
        Me.lblTitle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.lblTitle.LinearGradient = Component_Library.CustomLabel.LinearGradients.BackwardDiagonal
        Me.lblTitle.Location = New System.Drawing.Point(0, 0)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblTitle.Shadow = System.Drawing.Color.DimGray
        Me.lblTitle.Size = My.MySettings.Default.tSize
        Me.lblTitle.TabIndex = 73
        Me.lblTitle.Text = "گزارش گردش چکها"
        Me.lblTitle.TextAlign = My.MySettings.Default.tAlign
        '
        'DataGridTextBoxColumnControl7
        '
        Me.DataGridTextBoxColumnControl7.CellType = Component_Library.DataGridTextBoxColumnControl.txtType.sabt
        Me.DataGridTextBoxColumnControl7.DefaultValue = ""
        Me.DataGridTextBoxColumnControl7.Format = ""
        Me.DataGridTextBoxColumnControl7.FormatInfo = Nothing
        Me.DataGridTextBoxColumnControl7.MaskType = Component_Library.DataGridTextBoxColumnControl.Type.none
        Me.DataGridTextBoxColumnControl7.MaxFixLength = 0
        Me.DataGridTextBoxColumnControl7.MaxFloatLength = 0
        Me.DataGridTextBoxColumnControl7.MaxLength = 32767
        Me.DataGridTextBoxColumnControl7.txt = ""
        Me.DataGridTextBoxColumnControl7.Width = 75
        '
        'misCheck
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(695, 446)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.StatusBar)
        Me.Controls.Add(Me.grdCbtAnbar)
        Me.Controls.Add(Me.grpTitle)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "xFont", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Font = My.MySettings.Default.xFont
        Me.ForeColor = System.Drawing.Color.Maroon
        Me.Location = New System.Drawing.Point(426, 408)
        Me.Name = "misCheck"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowInTaskbar = False
        Me.Text = "گزارش گردش چکها"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.grpTitle.ResumeLayout(False)
        Me.grpTitle.PerformLayout()
        CType(Me.grdCbtAnbar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents StatusBar As System.Windows.Forms.StatusBar
    Friend WithEvents grdCbtAnbar As Component_Library.DataGridControl
    Friend WithEvents grpTitle As System.Windows.Forms.GroupBox
    Friend WithEvents lblTitle As Component_Library.CustomLabel
    Friend WithEvents DataGridTextBoxColumnControl7 As Component_Library.DataGridTextBoxColumnControl
    Friend WithEvents DataGridTableStyleControl1 As Component_Library.DataGridTableStyleControl
    Friend WithEvents colCode As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents colName As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents colBnkShob As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents colBName As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents colBNo As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents colSanad As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents colDate As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents colRadif As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents colMab As Component_Library.FormattableTextBoxColumn
    Friend WithEvents colPrsn As Component_Library.FormattableTextBoxColumn
    Public WithEvents cmbCheck As Component_Library.PopupComboBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtDateTo As Component_Library.PopupComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtDateFrom As Component_Library.PopupComboBox
End Class
