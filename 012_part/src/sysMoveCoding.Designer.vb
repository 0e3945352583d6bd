<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class sysMoveCoding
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
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtAcc2 = New Component_Library.PopupComboBox
        Me.txtAccName2 = New Component_Library.MaskTextBox
        Me.lblAcc1 = New System.Windows.Forms.Label
        Me.txtAcc1 = New Component_Library.PopupComboBox
        Me.txtAccName1 = New Component_Library.MaskTextBox
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.BackColor = System.Drawing.Color.Moccasin
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.btnCancel.ForeColor = System.Drawing.Color.SaddleBrown
        Me.btnCancel.Location = New System.Drawing.Point(335, 128)
        Me.btnCancel.MaskType = Component_Library.MaskButton.Type.Cancel
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnCancel.SchemeColor = Component_Library.MaskButton.Scheme.BlueMoccaseen
        Me.btnCancel.Size = New System.Drawing.Size(93, 23)
        Me.btnCancel.TabIndex = 11
        Me.btnCancel.Text = "انصراف"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.BackColor = System.Drawing.Color.Moccasin
        Me.btnOK.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.btnOK.ForeColor = System.Drawing.Color.SaddleBrown
        Me.btnOK.Location = New System.Drawing.Point(435, 128)
        Me.btnOK.MaskType = Component_Library.MaskButton.Type.Save
        Me.btnOK.Name = "btnOK"
        Me.btnOK.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnOK.SchemeColor = Component_Library.MaskButton.Scheme.BlueMoccaseen
        Me.btnOK.Size = New System.Drawing.Size(93, 23)
        Me.btnOK.TabIndex = 10
        Me.btnOK.Text = "تایید"
        Me.btnOK.UseVisualStyleBackColor = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.txtAcc2)
        Me.GroupBox2.Controls.Add(Me.txtAccName2)
        Me.GroupBox2.Controls.Add(Me.lblAcc1)
        Me.GroupBox2.Controls.Add(Me.txtAcc1)
        Me.GroupBox2.Controls.Add(Me.txtAccName1)
        Me.GroupBox2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GroupBox2.Location = New System.Drawing.Point(7, 12)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(530, 106)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "انتخاب کد مورد نظر برای تغییر"
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(441, 70)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(47, 13)
        Me.Label2.TabIndex = 65
        Me.Label2.Text = "تبدیل به:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtAcc2
        '
        Me.txtAcc2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAcc2.FlatComboStyle = Component_Library.PopupComboBox.styles.isFlat
        Me.txtAcc2.Location = New System.Drawing.Point(337, 66)
        Me.txtAcc2.MaskType = Component_Library.MaskTextBox.Type.Digit
        Me.txtAcc2.MaxLength = 8
        Me.txtAcc2.MoveWithEnter = True
        Me.txtAcc2.Name = "txtAcc2"
        Me.txtAcc2.ReadOnly = False
        Me.txtAcc2.Size = New System.Drawing.Size(101, 23)
        Me.txtAcc2.TabIndex = 1
        '
        'txtAccName2
        '
        Me.txtAccName2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAccName2.BackColor = System.Drawing.Color.OldLace
        Me.txtAccName2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAccName2.Enabled = False
        Me.txtAccName2.FlatComboStyle = Component_Library.MaskTextBox.styles.isFlat
        Me.txtAccName2.Location = New System.Drawing.Point(6, 66)
        Me.txtAccName2.MaskType = Component_Library.MaskTextBox.Type.None
        Me.txtAccName2.MaxFixLength = 0
        Me.txtAccName2.MaxFloatLength = 0
        Me.txtAccName2.MaxValue = Nothing
        Me.txtAccName2.MinValue = Nothing
        Me.txtAccName2.MoveWithEnter = False
        Me.txtAccName2.Name = "txtAccName2"
        Me.txtAccName2.Size = New System.Drawing.Size(327, 21)
        Me.txtAccName2.TabIndex = 66
        '
        'lblAcc1
        '
        Me.lblAcc1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblAcc1.AutoSize = True
        Me.lblAcc1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblAcc1.Location = New System.Drawing.Point(439, 37)
        Me.lblAcc1.Name = "lblAcc1"
        Me.lblAcc1.Size = New System.Drawing.Size(73, 13)
        Me.lblAcc1.TabIndex = 62
        Me.lblAcc1.Text = "کد حسابداری:"
        Me.lblAcc1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtAcc1
        '
        Me.txtAcc1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAcc1.FlatComboStyle = Component_Library.PopupComboBox.styles.isFlat
        Me.txtAcc1.Location = New System.Drawing.Point(337, 34)
        Me.txtAcc1.MaskType = Component_Library.MaskTextBox.Type.Digit
        Me.txtAcc1.MaxLength = 8
        Me.txtAcc1.MoveWithEnter = True
        Me.txtAcc1.Name = "txtAcc1"
        Me.txtAcc1.ReadOnly = False
        Me.txtAcc1.Size = New System.Drawing.Size(101, 23)
        Me.txtAcc1.TabIndex = 0
        '
        'txtAccName1
        '
        Me.txtAccName1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAccName1.BackColor = System.Drawing.Color.OldLace
        Me.txtAccName1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAccName1.Enabled = False
        Me.txtAccName1.FlatComboStyle = Component_Library.MaskTextBox.styles.isFlat
        Me.txtAccName1.Location = New System.Drawing.Point(6, 34)
        Me.txtAccName1.MaskType = Component_Library.MaskTextBox.Type.None
        Me.txtAccName1.MaxFixLength = 0
        Me.txtAccName1.MaxFloatLength = 0
        Me.txtAccName1.MaxValue = Nothing
        Me.txtAccName1.MinValue = Nothing
        Me.txtAccName1.MoveWithEnter = False
        Me.txtAccName1.Name = "txtAccName1"
        Me.txtAccName1.Size = New System.Drawing.Size(327, 21)
        Me.txtAccName1.TabIndex = 63
        '
        'sysMoveCoding
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(540, 165)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "xFont", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Font = My.MySettings.Default.xFont
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "sysMoveCoding"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "عملیات جابجائی کدینگ "
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnCancel As Component_Library.MaskButton
    Friend WithEvents btnOK As Component_Library.MaskButton
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents lblAcc1 As System.Windows.Forms.Label
    Friend WithEvents txtAcc1 As Component_Library.PopupComboBox
    Friend WithEvents txtAccName1 As Component_Library.MaskTextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtAcc2 As Component_Library.PopupComboBox
    Friend WithEvents txtAccName2 As Component_Library.MaskTextBox
End Class
