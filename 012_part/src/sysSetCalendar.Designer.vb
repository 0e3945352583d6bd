<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class sysSetCalendar
    Inherits clsForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblTitle = New Component_Library.CustomLabel
        Me.grdCalendar = New Component_Library.DataGridControl
        Me.DataGridTableStyleControl1 = New Component_Library.DataGridTableStyleControl
        Me.colType = New Component_Library.DataGridRowSelectedColumnControl
        Me.colMonth = New Component_Library.DataGridRowSelectedColumnControl
        Me.colDay = New Component_Library.DataGridRowSelectedColumnControl
        Me.colVacation = New Component_Library.DataGridRowSelectedBoolColumn
        Me.colMainMsg = New Component_Library.DataGridRowSelectedColumnControl
        Me.colMsg = New Component_Library.DataGridRowSelectedColumnControl
        Me.btnAdd = New Component_Library.MaskButton
        Me.btnEdit = New Component_Library.MaskButton
        Me.btnDelete = New Component_Library.MaskButton
        Me.btnDeteDiff = New Component_Library.MaskButton
        CType(Me.grdCalendar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblTitle
        '
        Me.lblTitle.Color1 = System.Drawing.Color.Transparent
        Me.lblTitle.Color2 = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblTitle.DataBindings.Add(New System.Windows.Forms.Binding("TextAlign", My.MySettings.Default, "tAlign", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.lblTitle.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "tFont", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.lblTitle.DataBindings.Add(New System.Windows.Forms.Binding("Size", My.MySettings.Default, "tSize", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.lblTitle.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblTitle.Effect = Component_Library.CustomLabel.Effect3D.Carved
        Me.lblTitle.Font = My.MySettings.Default.tFont
        Me.lblTitle.ForeColor = System.Drawing.Color.FloralWhite
        Me.lblTitle.LinearGradient = Component_Library.CustomLabel.LinearGradients.Horizontal
        Me.lblTitle.Location = New System.Drawing.Point(0, 0)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblTitle.Shadow = System.Drawing.Color.SaddleBrown
        Me.lblTitle.Size = My.MySettings.Default.tSize
        Me.lblTitle.TabIndex = 84
        Me.lblTitle.Text = "تنظیم مناسبت ها"
        Me.lblTitle.TextAlign = My.MySettings.Default.tAlign
        '
        'grdCalendar
        '
        Me.grdCalendar.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdCalendar.BackgroundColor = System.Drawing.Color.LightGray
        Me.grdCalendar.CaptionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(1, Byte), Integer))
        Me.grdCalendar.CaptionForeColor = System.Drawing.Color.OldLace
        Me.grdCalendar.ColumnResize = -1
        Me.grdCalendar.DataMember = ""
        Me.grdCalendar.FlatMode = True
        Me.grdCalendar.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.grdCalendar.Location = New System.Drawing.Point(12, 52)
        Me.grdCalendar.MoveWithEnter = False
        Me.grdCalendar.Name = "grdCalendar"
        Me.grdCalendar.ReadOnly = True
        Me.grdCalendar.RowHeaderWidth = 16
        Me.grdCalendar.SchemeColor = Component_Library.DataGridControl.Scheme.Scheme1
        Me.grdCalendar.SetColumnSize = 0
        Me.grdCalendar.Size = New System.Drawing.Size(638, 442)
        Me.grdCalendar.TabIndex = 85
        Me.grdCalendar.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyleControl1})
        '
        'DataGridTableStyleControl1
        '
        Me.DataGridTableStyleControl1.AllowSorting = False
        Me.DataGridTableStyleControl1.AlternatingBackColor = System.Drawing.Color.OldLace
        Me.DataGridTableStyleControl1.BackColor = System.Drawing.Color.LemonChiffon
        Me.DataGridTableStyleControl1.DataGrid = Me.grdCalendar
        Me.DataGridTableStyleControl1.ForeColor = System.Drawing.Color.SaddleBrown
        Me.DataGridTableStyleControl1.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.colType, Me.colMonth, Me.colDay, Me.colVacation, Me.colMainMsg, Me.colMsg})
        Me.DataGridTableStyleControl1.GridLineColor = System.Drawing.Color.Khaki
        Me.DataGridTableStyleControl1.HeaderBackColor = System.Drawing.Color.Sienna
        Me.DataGridTableStyleControl1.HeaderForeColor = System.Drawing.Color.PapayaWhip
        Me.DataGridTableStyleControl1.LinkColor = System.Drawing.Color.Teal
        Me.DataGridTableStyleControl1.RowHeaderWidth = 16
        Me.DataGridTableStyleControl1.SchemeColor = Component_Library.DataGridTableStyleControl.Scheme.LightYellow
        Me.DataGridTableStyleControl1.SelectionBackColor = System.Drawing.Color.Orange
        Me.DataGridTableStyleControl1.SelectionForeColor = System.Drawing.Color.BlanchedAlmond
        '
        'colType
        '
        Me.colType.Format = ""
        Me.colType.FormatInfo = Nothing
        Me.colType.HeaderText = "نوع"
        Me.colType.MappingName = "Type"
        Me.colType.Width = 70
        '
        'colMonth
        '
        Me.colMonth.Format = ""
        Me.colMonth.FormatInfo = Nothing
        Me.colMonth.HeaderText = "ماه"
        Me.colMonth.MappingName = "Month"
        Me.colMonth.Width = 70
        '
        'colDay
        '
        Me.colDay.Format = ""
        Me.colDay.FormatInfo = Nothing
        Me.colDay.HeaderText = "روز"
        Me.colDay.MappingName = "Day"
        Me.colDay.Width = 35
        '
        'colVacation
        '
        Me.colVacation.HeaderText = "تعطیل"
        Me.colVacation.MappingName = "C_Vacation"
        Me.colVacation.Width = 35
        '
        'colMainMsg
        '
        Me.colMainMsg.Format = ""
        Me.colMainMsg.FormatInfo = Nothing
        Me.colMainMsg.HeaderText = "مناسبت"
        Me.colMainMsg.MappingName = "C_MainMsg"
        Me.colMainMsg.NullText = ""
        Me.colMainMsg.Width = 150
        '
        'colMsg
        '
        Me.colMsg.Format = ""
        Me.colMsg.FormatInfo = Nothing
        Me.colMsg.HeaderText = "پیغام"
        Me.colMsg.MappingName = "C_Msg"
        Me.colMsg.NullText = ""
        Me.colMsg.Width = 75
        '
        'btnAdd
        '
        Me.btnAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAdd.BackColor = System.Drawing.Color.Moccasin
        Me.btnAdd.ForeColor = System.Drawing.Color.SaddleBrown
        Me.btnAdd.Location = New System.Drawing.Point(549, 507)
        Me.btnAdd.MaskType = Component_Library.MaskButton.Type.Beveled3D
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnAdd.SchemeColor = Component_Library.MaskButton.Scheme.Dark
        Me.btnAdd.Size = New System.Drawing.Size(101, 24)
        Me.btnAdd.TabIndex = 86
        Me.btnAdd.Text = "اضافه"
        Me.btnAdd.UseVisualStyleBackColor = False
        '
        'btnEdit
        '
        Me.btnEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEdit.BackColor = System.Drawing.Color.Moccasin
        Me.btnEdit.ForeColor = System.Drawing.Color.SaddleBrown
        Me.btnEdit.Location = New System.Drawing.Point(442, 507)
        Me.btnEdit.MaskType = Component_Library.MaskButton.Type.Beveled3D
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnEdit.SchemeColor = Component_Library.MaskButton.Scheme.Dark
        Me.btnEdit.Size = New System.Drawing.Size(101, 24)
        Me.btnEdit.TabIndex = 87
        Me.btnEdit.Text = "ویرایش"
        Me.btnEdit.UseVisualStyleBackColor = False
        '
        'btnDelete
        '
        Me.btnDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDelete.BackColor = System.Drawing.Color.Moccasin
        Me.btnDelete.ForeColor = System.Drawing.Color.SaddleBrown
        Me.btnDelete.Location = New System.Drawing.Point(335, 507)
        Me.btnDelete.MaskType = Component_Library.MaskButton.Type.Beveled3D
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnDelete.SchemeColor = Component_Library.MaskButton.Scheme.Dark
        Me.btnDelete.Size = New System.Drawing.Size(101, 24)
        Me.btnDelete.TabIndex = 88
        Me.btnDelete.Text = "حذف"
        Me.btnDelete.UseVisualStyleBackColor = False
        '
        'btnDeteDiff
        '
        Me.btnDeteDiff.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnDeteDiff.BackColor = System.Drawing.Color.Moccasin
        Me.btnDeteDiff.ForeColor = System.Drawing.Color.SaddleBrown
        Me.btnDeteDiff.Location = New System.Drawing.Point(12, 507)
        Me.btnDeteDiff.MaskType = Component_Library.MaskButton.Type.Beveled3D
        Me.btnDeteDiff.Name = "btnDeteDiff"
        Me.btnDeteDiff.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnDeteDiff.SchemeColor = Component_Library.MaskButton.Scheme.Dark
        Me.btnDeteDiff.Size = New System.Drawing.Size(230, 24)
        Me.btnDeteDiff.TabIndex = 89
        Me.btnDeteDiff.Text = "اختلاف زمان شمسی و قمری"
        Me.btnDeteDiff.UseVisualStyleBackColor = False
        '
        'sysSetCalendar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(662, 547)
        Me.Controls.Add(Me.btnDeteDiff)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnEdit)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.grdCalendar)
        Me.Controls.Add(Me.lblTitle)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "xFont", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Font = My.MySettings.Default.xFont
        Me.Name = "sysSetCalendar"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text = "تنظیم مناسبت ها"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.grdCalendar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblTitle As Component_Library.CustomLabel
    Friend WithEvents grdCalendar As Component_Library.DataGridControl
    Friend WithEvents btnAdd As Component_Library.MaskButton
    Friend WithEvents btnEdit As Component_Library.MaskButton
    Friend WithEvents btnDelete As Component_Library.MaskButton
    Friend WithEvents DataGridTableStyleControl1 As Component_Library.DataGridTableStyleControl
    Friend WithEvents colType As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents colDay As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents colVacation As Component_Library.DataGridRowSelectedBoolColumn
    Friend WithEvents colMainMsg As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents colMsg As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents colMonth As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents btnDeteDiff As Component_Library.MaskButton
End Class
