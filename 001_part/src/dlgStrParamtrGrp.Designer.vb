<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dlgStrParamtrGrp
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
        Me.txtCode = New Component_Library.MaskTextBox
        Me.txtName = New Component_Library.MaskTextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.chkKhardi = New System.Windows.Forms.CheckBox
        Me.chkForosh = New System.Windows.Forms.CheckBox
        Me.chk3 = New System.Windows.Forms.CheckBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.BackColor = System.Drawing.Color.Salmon
        Me.btnOK.ForeColor = System.Drawing.Color.Maroon
        Me.btnOK.Location = New System.Drawing.Point(256, 172)
        Me.btnOK.MaskType = Component_Library.MaskButton.Type.Custom
        Me.btnOK.Name = "btnOK"
        Me.btnOK.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnOK.SchemeColor = Component_Library.MaskButton.Scheme.Lavander
        Me.btnOK.Size = New System.Drawing.Size(85, 23)
        Me.btnOK.TabIndex = 15
        Me.btnOK.Text = "تایید"
        Me.btnOK.UseVisualStyleBackColor = False
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.BackColor = System.Drawing.Color.Salmon
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.ForeColor = System.Drawing.Color.Maroon
        Me.btnCancel.Location = New System.Drawing.Point(165, 172)
        Me.btnCancel.MaskType = Component_Library.MaskButton.Type.Custom
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnCancel.SchemeColor = Component_Library.MaskButton.Scheme.Lavander
        Me.btnCancel.Size = New System.Drawing.Size(85, 23)
        Me.btnCancel.TabIndex = 16
        Me.btnCancel.Text = "انصراف"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'txtCode
        '
        Me.txtCode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCode.FlatComboStyle = Component_Library.MaskTextBox.styles.Flat
        Me.txtCode.Location = New System.Drawing.Point(199, 24)
        Me.txtCode.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtCode.MaxFixLength = 0
        Me.txtCode.MaxFloatLength = 0
        Me.txtCode.MaxLength = 2
        Me.txtCode.MaxValue = Nothing
        Me.txtCode.MinValue = Nothing
        Me.txtCode.MoveWithEnter = False
        Me.txtCode.Name = "txtCode"
        Me.txtCode.Size = New System.Drawing.Size(70, 21)
        Me.txtCode.TabIndex = 10
        '
        'txtName
        '
        Me.txtName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtName.FlatComboStyle = Component_Library.MaskTextBox.styles.Flat
        Me.txtName.Location = New System.Drawing.Point(8, 54)
        Me.txtName.MaskType = Component_Library.MaskTextBox.Type.None
        Me.txtName.MaxFixLength = 0
        Me.txtName.MaxFloatLength = 0
        Me.txtName.MaxLength = 8
        Me.txtName.MaxValue = Nothing
        Me.txtName.MinValue = Nothing
        Me.txtName.MoveWithEnter = False
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(261, 21)
        Me.txtName.TabIndex = 11
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.txtCode)
        Me.GroupBox1.Controls.Add(Me.txtName)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Location = New System.Drawing.Point(7, 7)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(336, 93)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(272, 28)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(22, 13)
        Me.Label1.TabIndex = 14
        Me.Label1.Text = "کد:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(272, 58)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(37, 13)
        Me.Label2.TabIndex = 15
        Me.Label2.Text = "عنوان:"
        '
        'chkKhardi
        '
        Me.chkKhardi.AutoSize = True
        Me.chkKhardi.Checked = True
        Me.chkKhardi.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkKhardi.ForeColor = System.Drawing.Color.Black
        Me.chkKhardi.Location = New System.Drawing.Point(259, 26)
        Me.chkKhardi.Name = "chkKhardi"
        Me.chkKhardi.Size = New System.Drawing.Size(47, 17)
        Me.chkKhardi.TabIndex = 16
        Me.chkKhardi.Text = "خرید"
        Me.chkKhardi.UseVisualStyleBackColor = True
        '
        'chkForosh
        '
        Me.chkForosh.AutoSize = True
        Me.chkForosh.Checked = True
        Me.chkForosh.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkForosh.ForeColor = System.Drawing.Color.Black
        Me.chkForosh.Location = New System.Drawing.Point(144, 26)
        Me.chkForosh.Name = "chkForosh"
        Me.chkForosh.Size = New System.Drawing.Size(54, 17)
        Me.chkForosh.TabIndex = 17
        Me.chkForosh.Text = "فروش"
        Me.chkForosh.UseVisualStyleBackColor = True
        '
        'chk3
        '
        Me.chk3.AutoSize = True
        Me.chk3.Checked = True
        Me.chk3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk3.ForeColor = System.Drawing.Color.Black
        Me.chk3.Location = New System.Drawing.Point(38, 26)
        Me.chk3.Name = "chk3"
        Me.chk3.Size = New System.Drawing.Size(55, 17)
        Me.chk3.TabIndex = 18
        Me.chk3.Text = "ویزیتور"
        Me.chk3.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.chk3)
        Me.GroupBox2.Controls.Add(Me.chkKhardi)
        Me.GroupBox2.Controls.Add(Me.chkForosh)
        Me.GroupBox2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GroupBox2.Location = New System.Drawing.Point(7, 102)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(336, 59)
        Me.GroupBox2.TabIndex = 17
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = " انتخاب نوع گروه:"
        '
        'dlgStrParamtrGrp
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(350, 206)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.GroupBox1)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "xFont", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Font = My.MySettings.Default.xFont
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "dlgStrParamtrGrp"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "dlgStrParamtrGrp"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnOK As Component_Library.MaskButton
    Friend WithEvents btnCancel As Component_Library.MaskButton
    Friend WithEvents txtCode As Component_Library.MaskTextBox
    Friend WithEvents txtName As Component_Library.MaskTextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents chk3 As System.Windows.Forms.CheckBox
    Friend WithEvents chkForosh As System.Windows.Forms.CheckBox
    Friend WithEvents chkKhardi As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
End Class
