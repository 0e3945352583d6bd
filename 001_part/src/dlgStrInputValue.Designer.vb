<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dlgStrInputValue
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
        Me.components = New System.ComponentModel.Container()
        Me.btnOK = New Component_Library.MaskButton()
        Me.btnCancel = New Component_Library.MaskButton()
        Me.grpKalaInfo = New System.Windows.Forms.GroupBox()
        Me.txtDarsad = New Component_Library.MaskTextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lbl = New System.Windows.Forms.Label()
        Me.txtFix = New Component_Library.MaskTextBox()
        Me.rdbDarsad = New System.Windows.Forms.RadioButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.rdbFix = New System.Windows.Forms.RadioButton()
        Me.grpKalaInfo.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnOK.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.btnOK.Location = New System.Drawing.Point(226, 162)
        Me.btnOK.MaskType = Component_Library.MaskButton.Type.OK
        Me.btnOK.Name = "btnOK"
        Me.btnOK.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnOK.SchemeColor = Component_Library.MaskButton.Scheme.freizeit
        Me.btnOK.Size = New System.Drawing.Size(96, 23)
        Me.btnOK.TabIndex = 5
        Me.btnOK.Text = "تاييد"
        Me.btnOK.UseVisualStyleBackColor = False
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.btnCancel.Location = New System.Drawing.Point(122, 162)
        Me.btnCancel.MaskType = Component_Library.MaskButton.Type.Cancel
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnCancel.SchemeColor = Component_Library.MaskButton.Scheme.freizeit
        Me.btnCancel.Size = New System.Drawing.Size(96, 23)
        Me.btnCancel.TabIndex = 6
        Me.btnCancel.Text = "انصراف"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'grpKalaInfo
        '
        Me.grpKalaInfo.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpKalaInfo.Controls.Add(Me.txtDarsad)
        Me.grpKalaInfo.Controls.Add(Me.Label2)
        Me.grpKalaInfo.Controls.Add(Me.lbl)
        Me.grpKalaInfo.Controls.Add(Me.txtFix)
        Me.grpKalaInfo.Controls.Add(Me.rdbDarsad)
        Me.grpKalaInfo.Controls.Add(Me.Label1)
        Me.grpKalaInfo.Controls.Add(Me.rdbFix)
        Me.grpKalaInfo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.grpKalaInfo.Location = New System.Drawing.Point(14, 11)
        Me.grpKalaInfo.Name = "grpKalaInfo"
        Me.grpKalaInfo.Size = New System.Drawing.Size(308, 143)
        Me.grpKalaInfo.TabIndex = 0
        Me.grpKalaInfo.TabStop = False
        Me.grpKalaInfo.Text = "نحوه کسر/اضافه"
        '
        'txtDarsad
        '
        Me.txtDarsad.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDarsad.FlatComboStyle = Component_Library.MaskTextBox.styles.Flat
        Me.txtDarsad.Location = New System.Drawing.Point(52, 86)
        Me.txtDarsad.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtDarsad.MaxFixLength = 2
        Me.txtDarsad.MaxFloatLength = 1
        Me.txtDarsad.MaxLength = 5
        Me.txtDarsad.MaxValue = Nothing
        Me.txtDarsad.MinValue = Nothing
        Me.txtDarsad.MoveWithEnter = False
        Me.txtDarsad.Name = "txtDarsad"
        Me.txtDarsad.Size = New System.Drawing.Size(136, 21)
        Me.txtDarsad.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(211, 121)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(53, 13)
        Me.Label2.TabIndex = 60
        Me.Label2.Text = "مبلغ ثابت:"
        '
        'lbl
        '
        Me.lbl.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl.AutoSize = True
        Me.lbl.ForeColor = System.Drawing.Color.Black
        Me.lbl.Location = New System.Drawing.Point(219, 28)
        Me.lbl.Name = "lbl"
        Me.lbl.Size = New System.Drawing.Size(57, 13)
        Me.lbl.TabIndex = 0
        Me.lbl.Text = "کسر شود:"
        '
        'txtFix
        '
        Me.txtFix.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFix.Enabled = False
        Me.txtFix.FlatComboStyle = Component_Library.MaskTextBox.styles.Flat
        Me.txtFix.Location = New System.Drawing.Point(52, 113)
        Me.txtFix.MaskType = Component_Library.MaskTextBox.Type.Money
        Me.txtFix.MaxFixLength = 0
        Me.txtFix.MaxFloatLength = 0
        Me.txtFix.MaxLength = 13
        Me.txtFix.MaxValue = Nothing
        Me.txtFix.MinValue = Nothing
        Me.txtFix.MoveWithEnter = False
        Me.txtFix.Name = "txtFix"
        Me.txtFix.Size = New System.Drawing.Size(136, 21)
        Me.txtFix.TabIndex = 4
        '
        'rdbDarsad
        '
        Me.rdbDarsad.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rdbDarsad.AutoSize = True
        Me.rdbDarsad.Checked = True
        Me.rdbDarsad.ForeColor = System.Drawing.Color.Black
        Me.rdbDarsad.Location = New System.Drawing.Point(189, 54)
        Me.rdbDarsad.Name = "rdbDarsad"
        Me.rdbDarsad.Size = New System.Drawing.Size(92, 17)
        Me.rdbDarsad.TabIndex = 1
        Me.rdbDarsad.TabStop = True
        Me.rdbDarsad.Text = "درصدی از مبلغ"
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(229, 89)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(35, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "درصد:"
        '
        'rdbFix
        '
        Me.rdbFix.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rdbFix.AutoSize = True
        Me.rdbFix.ForeColor = System.Drawing.Color.Black
        Me.rdbFix.Location = New System.Drawing.Point(52, 54)
        Me.rdbFix.Name = "rdbFix"
        Me.rdbFix.Size = New System.Drawing.Size(82, 17)
        Me.rdbFix.TabIndex = 2
        Me.rdbFix.Text = "مقداری ثابت"
        '
        'dlgStrInputValue
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(332, 197)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.grpKalaInfo)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "xFont", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Font = My.MySettings.Default.xFont
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "dlgStrInputValue"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "انتخاب مقدار کسر"
        Me.grpKalaInfo.ResumeLayout(False)
        Me.grpKalaInfo.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnOK As Component_Library.MaskButton
    Friend WithEvents btnCancel As Component_Library.MaskButton
    Friend WithEvents grpKalaInfo As System.Windows.Forms.GroupBox
    Friend WithEvents lbl As System.Windows.Forms.Label
    Public WithEvents rdbDarsad As System.Windows.Forms.RadioButton
    Public WithEvents rdbFix As System.Windows.Forms.RadioButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents txtDarsad As Component_Library.MaskTextBox
    Public WithEvents txtFix As Component_Library.MaskTextBox
End Class
