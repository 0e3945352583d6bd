<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptfrmSerialCheck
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
        Me.btnOK = New Component_Library.MaskButton
        Me.grpTitle = New System.Windows.Forms.GroupBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.txtCheckFrom = New Component_Library.PopupComboBox
        Me.cmbKindC = New Component_Library.CustomComboBox
        Me.lblAcc2 = New System.Windows.Forms.Label
        Me.lblKindC = New System.Windows.Forms.Label
        Me.lblAcc1 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.txtDateFrom = New Component_Library.PopupComboBox
        Me.txtDateTo = New Component_Library.PopupComboBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.txtCheckTo = New Component_Library.PopupComboBox
        Me.grpTitle.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.BackColor = System.Drawing.Color.MistyRose
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.ForeColor = System.Drawing.Color.MediumVioletRed
        Me.btnCancel.Location = New System.Drawing.Point(181, 166)
        Me.btnCancel.MaskType = Component_Library.MaskButton.Type.Iedam
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnCancel.SchemeColor = Component_Library.MaskButton.Scheme.Pink
        Me.btnCancel.Size = New System.Drawing.Size(77, 21)
        Me.btnCancel.TabIndex = 11
        Me.btnCancel.Text = "انصراف"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.BackColor = System.Drawing.Color.MistyRose
        Me.btnOK.ForeColor = System.Drawing.Color.MediumVioletRed
        Me.btnOK.Location = New System.Drawing.Point(265, 166)
        Me.btnOK.MaskType = Component_Library.MaskButton.Type.Report
        Me.btnOK.Name = "btnOK"
        Me.btnOK.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnOK.SchemeColor = Component_Library.MaskButton.Scheme.Pink
        Me.btnOK.Size = New System.Drawing.Size(77, 21)
        Me.btnOK.TabIndex = 10
        Me.btnOK.Text = "گزارش"
        Me.btnOK.UseVisualStyleBackColor = False
        '
        'grpTitle
        '
        Me.grpTitle.Controls.Add(Me.Panel1)
        Me.grpTitle.ForeColor = System.Drawing.Color.DarkRed
        Me.grpTitle.Location = New System.Drawing.Point(5, 4)
        Me.grpTitle.Name = "grpTitle"
        Me.grpTitle.Size = New System.Drawing.Size(340, 86)
        Me.grpTitle.TabIndex = 0
        Me.grpTitle.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.txtCheckTo)
        Me.Panel1.Controls.Add(Me.txtCheckFrom)
        Me.Panel1.Controls.Add(Me.cmbKindC)
        Me.Panel1.Controls.Add(Me.lblAcc2)
        Me.Panel1.Controls.Add(Me.lblKindC)
        Me.Panel1.Controls.Add(Me.lblAcc1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(3, 17)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(334, 66)
        Me.Panel1.TabIndex = 0
        '
        'txtCheckFrom
        '
        Me.txtCheckFrom.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCheckFrom.FlatComboStyle = Component_Library.PopupComboBox.styles.Normal
        Me.txtCheckFrom.Location = New System.Drawing.Point(134, 9)
        Me.txtCheckFrom.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtCheckFrom.MaxLength = 8
        Me.txtCheckFrom.MoveWithEnter = False
        Me.txtCheckFrom.Name = "txtCheckFrom"
        Me.txtCheckFrom.ReadOnly = False
        Me.txtCheckFrom.Size = New System.Drawing.Size(113, 23)
        Me.txtCheckFrom.TabIndex = 75
        '
        'cmbKindC
        '
        Me.cmbKindC.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbKindC.FlatComboStyle = Component_Library.CustomComboBox.styles.Flash
        Me.cmbKindC.Items.AddRange(New Object() {"همه موارد", "در جریان پرداخت", "پرداخت شده", "باطل شده"})
        Me.cmbKindC.Location = New System.Drawing.Point(119, 38)
        Me.cmbKindC.Name = "cmbKindC"
        Me.cmbKindC.Size = New System.Drawing.Size(128, 21)
        Me.cmbKindC.TabIndex = 2
        '
        'lblAcc2
        '
        Me.lblAcc2.AutoSize = True
        Me.lblAcc2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblAcc2.Location = New System.Drawing.Point(119, 14)
        Me.lblAcc2.Name = "lblAcc2"
        Me.lblAcc2.Size = New System.Drawing.Size(17, 13)
        Me.lblAcc2.TabIndex = 74
        Me.lblAcc2.Text = "تا:"
        '
        'lblKindC
        '
        Me.lblKindC.AutoSize = True
        Me.lblKindC.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblKindC.Location = New System.Drawing.Point(248, 41)
        Me.lblKindC.Name = "lblKindC"
        Me.lblKindC.Size = New System.Drawing.Size(66, 13)
        Me.lblKindC.TabIndex = 69
        Me.lblKindC.Text = "وضعیت چک:"
        '
        'lblAcc1
        '
        Me.lblAcc1.AutoSize = True
        Me.lblAcc1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblAcc1.Location = New System.Drawing.Point(248, 14)
        Me.lblAcc1.Name = "lblAcc1"
        Me.lblAcc1.Size = New System.Drawing.Size(72, 13)
        Me.lblAcc1.TabIndex = 64
        Me.lblAcc1.Text = "از شماره چک:"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Panel2)
        Me.GroupBox1.ForeColor = System.Drawing.Color.DarkRed
        Me.GroupBox1.Location = New System.Drawing.Point(5, 94)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(342, 62)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "محدوده تاریخ"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.txtDateFrom)
        Me.Panel2.Controls.Add(Me.txtDateTo)
        Me.Panel2.Controls.Add(Me.Label8)
        Me.Panel2.Controls.Add(Me.Label9)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(3, 17)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(336, 42)
        Me.Panel2.TabIndex = 0
        '
        'txtDateFrom
        '
        Me.txtDateFrom.FlatComboStyle = Component_Library.PopupComboBox.styles.Normal
        Me.txtDateFrom.Location = New System.Drawing.Point(146, 11)
        Me.txtDateFrom.MaskType = Component_Library.MaskTextBox.Type.LongDate
        Me.txtDateFrom.MaxLength = 32767
        Me.txtDateFrom.MoveWithEnter = True
        Me.txtDateFrom.Name = "txtDateFrom"
        Me.txtDateFrom.ReadOnly = False
        Me.txtDateFrom.Size = New System.Drawing.Size(78, 23)
        Me.txtDateFrom.TabIndex = 0
        '
        'txtDateTo
        '
        Me.txtDateTo.FlatComboStyle = Component_Library.PopupComboBox.styles.Normal
        Me.txtDateTo.Location = New System.Drawing.Point(16, 11)
        Me.txtDateTo.MaskType = Component_Library.MaskTextBox.Type.LongDate
        Me.txtDateTo.MaxLength = 32767
        Me.txtDateTo.MoveWithEnter = True
        Me.txtDateTo.Name = "txtDateTo"
        Me.txtDateTo.ReadOnly = False
        Me.txtDateTo.Size = New System.Drawing.Size(78, 23)
        Me.txtDateTo.TabIndex = 1
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(112, 15)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(17, 13)
        Me.Label8.TabIndex = 60
        Me.Label8.Text = "تا:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(233, 15)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(100, 13)
        Me.Label9.TabIndex = 58
        Me.Label9.Text = "محدوده تاریخ چک از:"
        '
        'txtCheckTo
        '
        Me.txtCheckTo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCheckTo.FlatComboStyle = Component_Library.PopupComboBox.styles.Normal
        Me.txtCheckTo.Location = New System.Drawing.Point(4, 9)
        Me.txtCheckTo.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtCheckTo.MaxLength = 8
        Me.txtCheckTo.MoveWithEnter = False
        Me.txtCheckTo.Name = "txtCheckTo"
        Me.txtCheckTo.ReadOnly = False
        Me.txtCheckTo.Size = New System.Drawing.Size(117, 23)
        Me.txtCheckTo.TabIndex = 76
        '
        'rptfrmSerialCheck
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 14)
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(352, 198)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.grpTitle)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "xFont", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Font = My.MySettings.Default.xFont
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "rptfrmSerialCheck"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "گزارش سریال چک"
        Me.grpTitle.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnCancel As Component_Library.MaskButton
    Friend WithEvents btnOK As Component_Library.MaskButton
    Friend WithEvents grpTitle As System.Windows.Forms.GroupBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lblAcc2 As System.Windows.Forms.Label
    Friend WithEvents lblKindC As System.Windows.Forms.Label
    Friend WithEvents lblAcc1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents txtDateTo As Component_Library.PopupComboBox
    Friend WithEvents txtDateFrom As Component_Library.PopupComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents cmbKindC As Component_Library.CustomComboBox
    Public WithEvents txtCheckFrom As Component_Library.PopupComboBox
    Public WithEvents txtCheckTo As Component_Library.PopupComboBox
End Class
