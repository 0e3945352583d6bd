<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dlgCbnCheckStatus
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
        Me.btnOK = New Component_Library.MaskButton
        Me.btnCancel = New Component_Library.MaskButton
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.txtDateV = New Component_Library.PopupComboBox
        Me.lblDateV = New System.Windows.Forms.Label
        Me.cmbKindC = New Component_Library.CustomComboBox
        Me.lblKindC = New System.Windows.Forms.Label
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.BackColor = System.Drawing.Color.MistyRose
        Me.btnOK.ForeColor = System.Drawing.Color.MediumVioletRed
        Me.btnOK.Location = New System.Drawing.Point(253, 119)
        Me.btnOK.MaskType = Component_Library.MaskButton.Type.None
        Me.btnOK.Name = "btnOK"
        Me.btnOK.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnOK.SchemeColor = Component_Library.MaskButton.Scheme.Style3
        Me.btnOK.Size = New System.Drawing.Size(96, 23)
        Me.btnOK.TabIndex = 6
        Me.btnOK.Text = "تایید"
        Me.btnOK.UseVisualStyleBackColor = False
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.BackColor = System.Drawing.Color.MistyRose
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.ForeColor = System.Drawing.Color.MediumVioletRed
        Me.btnCancel.Location = New System.Drawing.Point(149, 119)
        Me.btnCancel.MaskType = Component_Library.MaskButton.Type.None
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnCancel.SchemeColor = Component_Library.MaskButton.Scheme.Style3
        Me.btnCancel.Size = New System.Drawing.Size(96, 23)
        Me.btnCancel.TabIndex = 7
        Me.btnCancel.Text = "انصراف"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.txtDateV)
        Me.GroupBox2.ForeColor = System.Drawing.Color.DarkRed
        Me.GroupBox2.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(341, 102)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "وضعیت جدید چک را انتخاب نمایید:"
        '
        'txtDateV
        '
        Me.txtDateV.FlatComboStyle = Component_Library.PopupComboBox.styles.Style3
        Me.txtDateV.Location = New System.Drawing.Point(63, 64)
        Me.txtDateV.MaskType = Component_Library.MaskTextBox.Type.LongDate
        Me.txtDateV.MaxLength = 32767
        Me.txtDateV.MoveWithEnter = True
        Me.txtDateV.Name = "txtDateV"
        Me.txtDateV.ReadOnly = False
        Me.txtDateV.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtDateV.Size = New System.Drawing.Size(110, 23)
        Me.txtDateV.TabIndex = 1
        '
        'lblDateV
        '
        Me.lblDateV.AutoSize = True
        Me.lblDateV.Location = New System.Drawing.Point(187, 72)
        Me.lblDateV.Name = "lblDateV"
        Me.lblDateV.Size = New System.Drawing.Size(61, 13)
        Me.lblDateV.TabIndex = 75
        Me.lblDateV.Text = "تاریخ وصول:"
        Me.lblDateV.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'cmbKindC
        '
        Me.cmbKindC.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbKindC.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbKindC.FlatComboStyle = Component_Library.CustomComboBox.styles.Style4
        Me.cmbKindC.Items.AddRange(New Object() {"وصول شد", "در جریان وصول", "واگذاری", "خرج شد", "برگشت شده", "مرجوع شده", "درجریان پرداخت", "پرداخت شده", "باطل شده", "امانی - تضمینی"})
        Me.cmbKindC.Location = New System.Drawing.Point(35, 38)
        Me.cmbKindC.Name = "cmbKindC"
        Me.cmbKindC.Size = New System.Drawing.Size(146, 21)
        Me.cmbKindC.TabIndex = 0
        '
        'lblKindC
        '
        Me.lblKindC.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblKindC.AutoSize = True
        Me.lblKindC.Location = New System.Drawing.Point(187, 40)
        Me.lblKindC.Name = "lblKindC"
        Me.lblKindC.Size = New System.Drawing.Size(66, 13)
        Me.lblKindC.TabIndex = 73
        Me.lblKindC.Text = "وضعیت چک:"
        '
        'dlgCbnCheckStatus
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(359, 154)
        Me.Controls.Add(Me.lblDateV)
        Me.Controls.Add(Me.cmbKindC)
        Me.Controls.Add(Me.lblKindC)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnCancel)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("Font", Global.نقد_و_بانک.My.MySettings.Default, "xFont", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Font = Global.نقد_و_بانک.My.MySettings.Default.xFont
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "dlgCbnCheckStatus"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "تعیین وضعیت چک"
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnOK As Component_Library.MaskButton
    Friend WithEvents btnCancel As Component_Library.MaskButton
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents cmbKindC As Component_Library.CustomComboBox
    Friend WithEvents txtDateV As Component_Library.PopupComboBox
    Friend WithEvents lblDateV As System.Windows.Forms.Label
    Friend WithEvents lblKindC As System.Windows.Forms.Label
End Class
