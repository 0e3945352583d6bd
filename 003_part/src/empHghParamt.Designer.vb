<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class empHghParamt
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
        Me.grd = New Component_Library.DataGridControl()
        Me.stylHgh = New System.Windows.Forms.DataGridTableStyle()
        Me.btnEdit = New Component_Library.MaskButton()
        Me.btnDelete = New Component_Library.MaskButton()
        Me.btnAdd = New Component_Library.MaskButton()
        Me.lblTitle = New Component_Library.CustomLabel()
        Me.lblYear = New System.Windows.Forms.Label()
        Me.txtYear = New System.Windows.Forms.NumericUpDown()
        Me.lblCode = New System.Windows.Forms.Label()
        Me.cmbCode = New Component_Library.PopupComboBox()
        Me.txtTitle = New System.Windows.Forms.TextBox()
        CType(Me.grd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtYear, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grd
        '
        Me.grd.AlternatingBackColor = System.Drawing.Color.OldLace
        Me.grd.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grd.BackColor = System.Drawing.Color.OldLace
        Me.grd.BackgroundColor = System.Drawing.Color.LightGray
        Me.grd.CaptionForeColor = System.Drawing.Color.White
        Me.grd.DataMember = ""
        Me.grd.FlatMode = True
        Me.grd.Location = New System.Drawing.Point(9, 78)
        Me.grd.Name = "grd"
        Me.grd.ReadOnly = True
        Me.grd.RowHeaderWidth = 16
        Me.grd.Size = New System.Drawing.Size(640, 277)
        Me.grd.TabIndex = 2
        Me.grd.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.stylHgh})
        '
        'stylHgh
        '
        Me.stylHgh.AllowSorting = False
        Me.stylHgh.DataGrid = Me.grd
        Me.stylHgh.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.stylHgh.RowHeaderWidth = 16
        '
        'btnEdit
        '
        Me.btnEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEdit.AutoSize = True
        Me.btnEdit.Location = New System.Drawing.Point(394, 366)
        Me.btnEdit.MaskType = Component_Library.MaskButton.Type.Edit
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnEdit.Size = New System.Drawing.Size(131, 24)
        Me.btnEdit.TabIndex = 4
        Me.btnEdit.Text = "ويرايش: Ctrl_Enter"
        '
        'btnDelete
        '
        Me.btnDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDelete.AutoSize = True
        Me.btnDelete.Location = New System.Drawing.Point(249, 366)
        Me.btnDelete.MaskType = Component_Library.MaskButton.Type.Delete
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnDelete.Size = New System.Drawing.Size(124, 24)
        Me.btnDelete.TabIndex = 5
        Me.btnDelete.Text = "حذف: Ctrl+Delete"
        '
        'btnAdd
        '
        Me.btnAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAdd.AutoSize = True
        Me.btnAdd.Location = New System.Drawing.Point(538, 366)
        Me.btnAdd.MaskType = Component_Library.MaskButton.Type.Add
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnAdd.Size = New System.Drawing.Size(111, 24)
        Me.btnAdd.TabIndex = 3
        Me.btnAdd.Text = "اضافه: Insert"
        '
        'lblTitle
        '
        Me.lblTitle.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "tFont", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.lblTitle.DataBindings.Add(New System.Windows.Forms.Binding("TextAlign", My.MySettings.Default, "tAlign", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.lblTitle.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblTitle.Font = My.MySettings.Default.tFont
        Me.lblTitle.ForeColor = System.Drawing.Color.OldLace
        Me.lblTitle.Location = New System.Drawing.Point(0, 0)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblTitle.Size = My.MySettings.Default.tSize
        Me.lblTitle.TabIndex = 72
        Me.lblTitle.TextAlign = My.MySettings.Default.tAlign
        '
        'lblYear
        '
        Me.lblYear.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblYear.AutoSize = True
        Me.lblYear.Location = New System.Drawing.Point(620, 48)
        Me.lblYear.Name = "lblYear"
        Me.lblYear.Text = "سال"
        '
        'txtYear
        '
        Me.txtYear.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtYear.Location = New System.Drawing.Point(530, 45)
        Me.txtYear.Maximum = New Decimal(New Integer() {1499, 0, 0, 0})
        Me.txtYear.Minimum = New Decimal(New Integer() {1355, 0, 0, 0})
        Me.txtYear.Name = "txtYear"
        Me.txtYear.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtYear.Size = New System.Drawing.Size(80, 22)
        Me.txtYear.TabIndex = 0
        Me.txtYear.Value = New Decimal(New Integer() {1397, 0, 0, 0})
        '
        'lblCode
        '
        Me.lblCode.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCode.AutoSize = True
        Me.lblCode.Location = New System.Drawing.Point(440, 48)
        Me.lblCode.Name = "lblCode"
        Me.lblCode.Text = "کد"
        '
        'cmbCode
        '
        Me.cmbCode.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbCode.Location = New System.Drawing.Point(350, 45)
        Me.cmbCode.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.cmbCode.MaxLength = 5
        Me.cmbCode.Name = "cmbCode"
        Me.cmbCode.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmbCode.Size = New System.Drawing.Size(80, 24)
        Me.cmbCode.TabIndex = 1
        '
        'txtTitle
        '
        Me.txtTitle.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTitle.Location = New System.Drawing.Point(150, 45)
        Me.txtTitle.Name = "txtTitle"
        Me.txtTitle.ReadOnly = True
        Me.txtTitle.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtTitle.Size = New System.Drawing.Size(190, 22)
        Me.txtTitle.TabStop = False
        '
        'empHghParamt
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(656, 402)
        Me.Controls.Add(Me.txtTitle)
        Me.Controls.Add(Me.cmbCode)
        Me.Controls.Add(Me.lblCode)
        Me.Controls.Add(Me.txtYear)
        Me.Controls.Add(Me.lblYear)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.btnEdit)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.grd)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "xFont", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Font = My.MySettings.Default.xFont
        Me.KeyPreview = True
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(539, 436)
        Me.Name = "empHghParamt"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text = "empHghParamt"
        CType(Me.grd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtYear, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents grd As Component_Library.DataGridControl
    Friend WithEvents stylHgh As System.Windows.Forms.DataGridTableStyle
    Friend WithEvents btnEdit As Component_Library.MaskButton
    Friend WithEvents btnDelete As Component_Library.MaskButton
    Friend WithEvents btnAdd As Component_Library.MaskButton
    Friend WithEvents lblTitle As Component_Library.CustomLabel
    Friend WithEvents lblYear As System.Windows.Forms.Label
    Friend WithEvents txtYear As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblCode As System.Windows.Forms.Label
    Friend WithEvents cmbCode As Component_Library.PopupComboBox
    Friend WithEvents txtTitle As System.Windows.Forms.TextBox
End Class
