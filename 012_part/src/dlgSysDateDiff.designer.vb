<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dlgSysDateDiff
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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.txtDate = New Component_Library.PopupComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtDiff = New System.Windows.Forms.NumericUpDown
        Me.btnAdd = New Component_Library.MaskButton
        Me.grd = New Component_Library.DataGridControl
        Me.DataGridTableStyleControl1 = New Component_Library.DataGridTableStyleControl
        Me.colDate = New Component_Library.DataGridRowSelectedColumnControl
        Me.colDiff = New Component_Library.DataGridRowSelectedColumnControl
        Me.btnDel = New Component_Library.MaskButton
        Me.btnOK = New Component_Library.MaskButton
        Me.btnCancel = New Component_Library.MaskButton
        Me.GroupBox1.SuspendLayout()
        CType(Me.txtDiff, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.txtDate)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.txtDiff)
        Me.GroupBox1.Controls.Add(Me.btnAdd)
        Me.GroupBox1.Controls.Add(Me.grd)
        Me.GroupBox1.Controls.Add(Me.btnDel)
        Me.GroupBox1.ForeColor = System.Drawing.Color.Chocolate
        Me.GroupBox1.Location = New System.Drawing.Point(9, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(344, 263)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'txtDate
        '
        Me.txtDate.FlatComboStyle = Component_Library.PopupComboBox.styles.Flat
        Me.txtDate.Location = New System.Drawing.Point(187, 20)
        Me.txtDate.MaskType = Component_Library.MaskTextBox.Type.LongDate
        Me.txtDate.MaxLength = 32767
        Me.txtDate.MoveWithEnter = False
        Me.txtDate.Name = "txtDate"
        Me.txtDate.ReadOnly = False
        Me.txtDate.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtDate.Size = New System.Drawing.Size(100, 23)
        Me.txtDate.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(59, 25)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(85, 13)
        Me.Label2.TabIndex = 13
        Me.Label2.Text = "تعداد روز اختلاف:"
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(293, 26)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(32, 13)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "سال:"
        '
        'txtDiff
        '
        Me.txtDiff.Location = New System.Drawing.Point(10, 20)
        Me.txtDiff.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.txtDiff.Minimum = New Decimal(New Integer() {10, 0, 0, -2147483648})
        Me.txtDiff.Name = "txtDiff"
        Me.txtDiff.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtDiff.Size = New System.Drawing.Size(47, 21)
        Me.txtDiff.TabIndex = 1
        '
        'btnAdd
        '
        Me.btnAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnAdd.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnAdd.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.btnAdd.Location = New System.Drawing.Point(10, 53)
        Me.btnAdd.MaskType = Component_Library.MaskButton.Type.Add
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnAdd.SchemeColor = Component_Library.MaskButton.Scheme.Blue
        Me.btnAdd.Size = New System.Drawing.Size(123, 23)
        Me.btnAdd.TabIndex = 2
        Me.btnAdd.Text = "اضافه"
        Me.btnAdd.UseVisualStyleBackColor = False
        '
        'grd
        '
        Me.grd.AlternatingBackColor = System.Drawing.Color.OldLace
        Me.grd.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grd.BackColor = System.Drawing.Color.OldLace
        Me.grd.BackgroundColor = System.Drawing.Color.LightGray
        Me.grd.CaptionBackColor = System.Drawing.Color.LightSteelBlue
        Me.grd.CaptionForeColor = System.Drawing.Color.OldLace
        Me.grd.CaptionText = "لیست اختلاف زمان ها"
        Me.grd.ColumnResize = Component_Library.DataGridControl.Resize.Columns
        Me.grd.DataMember = ""
        Me.grd.FlatMode = True
        Me.grd.ForeColor = System.Drawing.Color.FromArgb(CType(CType(156, Byte), Integer), CType(CType(86, Byte), Integer), CType(CType(84, Byte), Integer))
        Me.grd.GridLineColor = System.Drawing.Color.Tan
        Me.grd.HeaderBackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.grd.HeaderForeColor = System.Drawing.Color.White
        Me.grd.Location = New System.Drawing.Point(10, 82)
        Me.grd.MoveWithEnter = False
        Me.grd.Name = "grd"
        Me.grd.ReadOnly = True
        Me.grd.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.grd.RowHeaderWidth = 16
        Me.grd.SchemeColor = Component_Library.DataGridControl.Scheme.Default
        Me.grd.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(173, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.grd.SelectionForeColor = System.Drawing.Color.BlanchedAlmond
        Me.grd.SetColumnSize = 0
        Me.grd.Size = New System.Drawing.Size(324, 148)
        Me.grd.TabIndex = 3
        Me.grd.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyleControl1})
        Me.grd.Tip = False
        '
        'DataGridTableStyleControl1
        '
        Me.DataGridTableStyleControl1.AlternatingBackColor = System.Drawing.Color.Lavender
        Me.DataGridTableStyleControl1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.DataGridTableStyleControl1.DataGrid = Me.grd
        Me.DataGridTableStyleControl1.ForeColor = System.Drawing.Color.MidnightBlue
        Me.DataGridTableStyleControl1.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.colDate, Me.colDiff})
        Me.DataGridTableStyleControl1.GridLineColor = System.Drawing.Color.Gainsboro
        Me.DataGridTableStyleControl1.HeaderBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(168, Byte), Integer))
        Me.DataGridTableStyleControl1.HeaderForeColor = System.Drawing.Color.White
        Me.DataGridTableStyleControl1.LinkColor = System.Drawing.Color.Navy
        Me.DataGridTableStyleControl1.RowHeaderWidth = 16
        Me.DataGridTableStyleControl1.SchemeColor = Component_Library.DataGridTableStyleControl.Scheme.Element
        Me.DataGridTableStyleControl1.SelectionBackColor = System.Drawing.Color.SteelBlue
        Me.DataGridTableStyleControl1.SelectionForeColor = System.Drawing.Color.WhiteSmoke
        '
        'colDate
        '
        Me.colDate.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.colDate.Format = ""
        Me.colDate.FormatInfo = Nothing
        Me.colDate.HeaderText = "تاریخ"
        Me.colDate.MappingName = "D_Date"
        Me.colDate.NullText = ""
        Me.colDate.Width = 120
        '
        'colDiff
        '
        Me.colDiff.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.colDiff.Format = ""
        Me.colDiff.FormatInfo = Nothing
        Me.colDiff.HeaderText = "تعداد اختلاف"
        Me.colDiff.MappingName = "D_Diff"
        Me.colDiff.NullText = ""
        Me.colDiff.Width = 167
        '
        'btnDel
        '
        Me.btnDel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnDel.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnDel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.btnDel.Location = New System.Drawing.Point(10, 236)
        Me.btnDel.MaskType = Component_Library.MaskButton.Type.Delete
        Me.btnDel.Name = "btnDel"
        Me.btnDel.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnDel.SchemeColor = Component_Library.MaskButton.Scheme.Blue
        Me.btnDel.Size = New System.Drawing.Size(123, 23)
        Me.btnDel.TabIndex = 4
        Me.btnDel.Text = "حذف"
        Me.btnDel.UseVisualStyleBackColor = False
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnOK.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.btnOK.Location = New System.Drawing.Point(250, 280)
        Me.btnOK.MaskType = Component_Library.MaskButton.Type.OK
        Me.btnOK.Name = "btnOK"
        Me.btnOK.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnOK.SchemeColor = Component_Library.MaskButton.Scheme.Blue
        Me.btnOK.Size = New System.Drawing.Size(96, 23)
        Me.btnOK.TabIndex = 9
        Me.btnOK.Text = "تاييد"
        Me.btnOK.UseVisualStyleBackColor = False
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.btnCancel.Location = New System.Drawing.Point(146, 280)
        Me.btnCancel.MaskType = Component_Library.MaskButton.Type.Cancel
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnCancel.SchemeColor = Component_Library.MaskButton.Scheme.Blue
        Me.btnCancel.Size = New System.Drawing.Size(96, 23)
        Me.btnCancel.TabIndex = 10
        Me.btnCancel.Text = "انصراف"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'dlgSysDateDiff
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(362, 315)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.GroupBox1)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "xFont", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Font = My.MySettings.Default.xFont
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "dlgSysDateDiff"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.txtDiff, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents btnAdd As Component_Library.MaskButton
    Friend WithEvents grd As Component_Library.DataGridControl
    Friend WithEvents btnDel As Component_Library.MaskButton
    Friend WithEvents DataGridTableStyleControl1 As Component_Library.DataGridTableStyleControl
    Friend WithEvents colDate As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents colDiff As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents btnOK As Component_Library.MaskButton
    Friend WithEvents btnCancel As Component_Library.MaskButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtDiff As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtDate As Component_Library.PopupComboBox
End Class
