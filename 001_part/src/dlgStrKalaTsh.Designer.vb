<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dlgStrKalaTsh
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
        Me.btnOk = New Component_Library.MaskButton
        Me.btnCancel = New Component_Library.MaskButton
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.txtKala = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.cmbKala = New Component_Library.PopupComboBox
        Me.cmbTsh = New Component_Library.CustomComboBox
        Me.lbl = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'btnOk
        '
        Me.btnOk.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOk.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnOk.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOk.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.btnOk.Location = New System.Drawing.Point(285, 88)
        Me.btnOk.MaskType = Component_Library.MaskButton.Type.Apply
        Me.btnOk.Name = "btnOk"
        Me.btnOk.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnOk.SchemeColor = Component_Library.MaskButton.Scheme.Green
        Me.btnOk.Size = New System.Drawing.Size(93, 26)
        Me.btnOk.TabIndex = 2
        Me.btnOk.Text = "تاييد"
        Me.btnOk.UseVisualStyleBackColor = False
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.btnCancel.Location = New System.Drawing.Point(189, 88)
        Me.btnCancel.MaskType = Component_Library.MaskButton.Type.Cancel
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnCancel.SchemeColor = Component_Library.MaskButton.Scheme.Green
        Me.btnCancel.Size = New System.Drawing.Size(93, 26)
        Me.btnCancel.TabIndex = 3
        Me.btnCancel.Text = "انصراف"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'txtKala
        '
        Me.txtKala.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtKala.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtKala.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtKala.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.txtKala.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.txtKala.Location = New System.Drawing.Point(10, 49)
        Me.txtKala.Name = "txtKala"
        Me.txtKala.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtKala.Size = New System.Drawing.Size(209, 21)
        Me.txtKala.TabIndex = 4
        '
        'Label12
        '
        Me.Label12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(316, 53)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(26, 13)
        Me.Label12.TabIndex = 67
        Me.Label12.Text = "کالا:"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'cmbKala
        '
        Me.cmbKala.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbKala.FlatComboStyle = Component_Library.PopupComboBox.styles.Flat
        Me.cmbKala.Location = New System.Drawing.Point(223, 48)
        Me.cmbKala.MaskType = Component_Library.MaskTextBox.Type.Digit
        Me.cmbKala.MaxLength = 6
        Me.cmbKala.MoveWithEnter = True
        Me.cmbKala.Name = "cmbKala"
        Me.cmbKala.ReadOnly = False
        Me.cmbKala.Size = New System.Drawing.Size(91, 23)
        Me.cmbKala.TabIndex = 1
        '
        'cmbTsh
        '
        Me.cmbTsh.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbTsh.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTsh.FlatComboStyle = Component_Library.CustomComboBox.styles.Flat
        Me.cmbTsh.Location = New System.Drawing.Point(160, 14)
        Me.cmbTsh.Name = "cmbTsh"
        Me.cmbTsh.Size = New System.Drawing.Size(154, 21)
        Me.cmbTsh.TabIndex = 0
        '
        'lbl
        '
        Me.lbl.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl.AutoSize = True
        Me.lbl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl.Location = New System.Drawing.Point(316, 19)
        Me.lbl.Name = "lbl"
        Me.lbl.Size = New System.Drawing.Size(54, 13)
        Me.lbl.TabIndex = 70
        Me.lbl.Text = "نام تشابه:"
        Me.lbl.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'dlgStrKalaTsh
        '
        Me.AcceptButton = Me.btnOk
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(389, 123)
        Me.Controls.Add(Me.cmbTsh)
        Me.Controls.Add(Me.lbl)
        Me.Controls.Add(Me.txtKala)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.cmbKala)
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.btnCancel)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "xFont", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Font = My.MySettings.Default.xFont
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "dlgStrKalaTsh"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "معرفي تشابه كالا"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtKala As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents cmbKala As Component_Library.PopupComboBox
    Friend WithEvents cmbTsh As Component_Library.CustomComboBox
    Friend WithEvents lbl As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents btnCancel As Component_Library.MaskButton
    Friend WithEvents btnOk As Component_Library.MaskButton
End Class
