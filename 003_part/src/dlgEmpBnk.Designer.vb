<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dlgEmpBnk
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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.txtShbe = New Component_Library.MaskTextBox
        Me.lblMab = New System.Windows.Forms.Label
        Me.txtCode = New Component_Library.MaskTextBox
        Me.txtName = New Component_Library.MaskTextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtTitleK = New System.Windows.Forms.Label
        Me.Label78 = New System.Windows.Forms.Label
        Me.txtCodeT = New Component_Library.PopupComboBox
        Me.Label79 = New System.Windows.Forms.Label
        Me.txtTitleT = New System.Windows.Forms.Label
        Me.txtTitleM = New System.Windows.Forms.Label
        Me.txtCodeM = New Component_Library.PopupComboBox
        Me.txtCodeK = New Component_Library.PopupComboBox
        Me.Label80 = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.BackColor = System.Drawing.Color.Salmon
        Me.btnOK.ForeColor = System.Drawing.Color.Maroon
        Me.btnOK.Location = New System.Drawing.Point(269, 219)
        Me.btnOK.MaskType = Component_Library.MaskButton.Type.Add
        Me.btnOK.Name = "btnOK"
        Me.btnOK.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnOK.SchemeColor = Component_Library.MaskButton.Scheme.Row
        Me.btnOK.Size = New System.Drawing.Size(96, 25)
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
        Me.btnCancel.Location = New System.Drawing.Point(165, 219)
        Me.btnCancel.MaskType = Component_Library.MaskButton.Type.Add
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnCancel.SchemeColor = Component_Library.MaskButton.Scheme.Row
        Me.btnCancel.Size = New System.Drawing.Size(96, 25)
        Me.btnCancel.TabIndex = 16
        Me.btnCancel.Text = "انصراف"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.txtShbe)
        Me.GroupBox1.Controls.Add(Me.lblMab)
        Me.GroupBox1.Controls.Add(Me.txtCode)
        Me.GroupBox1.Controls.Add(Me.txtName)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.txtTitleK)
        Me.GroupBox1.Controls.Add(Me.Label78)
        Me.GroupBox1.Controls.Add(Me.txtCodeT)
        Me.GroupBox1.Controls.Add(Me.Label79)
        Me.GroupBox1.Controls.Add(Me.txtTitleT)
        Me.GroupBox1.Controls.Add(Me.txtTitleM)
        Me.GroupBox1.Controls.Add(Me.txtCodeM)
        Me.GroupBox1.Controls.Add(Me.txtCodeK)
        Me.GroupBox1.Controls.Add(Me.Label80)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 5)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(356, 206)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'txtShbe
        '
        Me.txtShbe.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtShbe.FlatComboStyle = Component_Library.MaskTextBox.styles.Code
        Me.txtShbe.Location = New System.Drawing.Point(156, 79)
        Me.txtShbe.MaskType = Component_Library.MaskTextBox.Type.None
        Me.txtShbe.MaxFixLength = 0
        Me.txtShbe.MaxFloatLength = 0
        Me.txtShbe.MaxLength = 15
        Me.txtShbe.MaxValue = Nothing
        Me.txtShbe.MinValue = Nothing
        Me.txtShbe.MoveWithEnter = False
        Me.txtShbe.Name = "txtShbe"
        Me.txtShbe.Size = New System.Drawing.Size(112, 22)
        Me.txtShbe.TabIndex = 2
        '
        'lblMab
        '
        Me.lblMab.AutoSize = True
        Me.lblMab.Location = New System.Drawing.Point(271, 83)
        Me.lblMab.Name = "lblMab"
        Me.lblMab.Size = New System.Drawing.Size(57, 14)
        Me.lblMab.TabIndex = 205
        Me.lblMab.Text = "کد شعبه:"
        '
        'txtCode
        '
        Me.txtCode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCode.FlatComboStyle = Component_Library.MaskTextBox.styles.Code
        Me.txtCode.Location = New System.Drawing.Point(198, 21)
        Me.txtCode.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtCode.MaxFixLength = 0
        Me.txtCode.MaxFloatLength = 0
        Me.txtCode.MaxLength = 2
        Me.txtCode.MaxValue = Nothing
        Me.txtCode.MinValue = Nothing
        Me.txtCode.MoveWithEnter = False
        Me.txtCode.Name = "txtCode"
        Me.txtCode.Size = New System.Drawing.Size(70, 22)
        Me.txtCode.TabIndex = 0
        '
        'txtName
        '
        Me.txtName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtName.FlatComboStyle = Component_Library.MaskTextBox.styles.Code
        Me.txtName.Location = New System.Drawing.Point(7, 51)
        Me.txtName.MaskType = Component_Library.MaskTextBox.Type.None
        Me.txtName.MaxFixLength = 0
        Me.txtName.MaxFloatLength = 0
        Me.txtName.MaxLength = 40
        Me.txtName.MaxValue = Nothing
        Me.txtName.MinValue = Nothing
        Me.txtName.MoveWithEnter = False
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(261, 22)
        Me.txtName.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(271, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(24, 14)
        Me.Label1.TabIndex = 203
        Me.Label1.Text = "کد:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(271, 55)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(38, 14)
        Me.Label2.TabIndex = 204
        Me.Label2.Text = "عنوان:"
        '
        'txtTitleK
        '
        Me.txtTitleK.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.txtTitleK.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.txtTitleK.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtTitleK.Location = New System.Drawing.Point(18, 108)
        Me.txtTitleK.Name = "txtTitleK"
        Me.txtTitleK.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtTitleK.Size = New System.Drawing.Size(181, 21)
        Me.txtTitleK.TabIndex = 199
        Me.txtTitleK.Visible = False
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.ForeColor = System.Drawing.Color.Black
        Me.Label78.Location = New System.Drawing.Point(271, 142)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(53, 14)
        Me.Label78.TabIndex = 196
        Me.Label78.Text = "كد معين:"
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label78.Visible = False
        '
        'txtCodeT
        '
        Me.txtCodeT.AutoSize = True
        Me.txtCodeT.FlatComboStyle = Component_Library.PopupComboBox.styles.Code
        Me.txtCodeT.ForeColor = System.Drawing.Color.DarkSeaGreen
        Me.txtCodeT.Location = New System.Drawing.Point(204, 168)
        Me.txtCodeT.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtCodeT.MaxLength = 4
        Me.txtCodeT.MoveWithEnter = False
        Me.txtCodeT.Name = "txtCodeT"
        Me.txtCodeT.ReadOnly = False
        Me.txtCodeT.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtCodeT.Size = New System.Drawing.Size(64, 24)
        Me.txtCodeT.TabIndex = 5
        Me.txtCodeT.Visible = False
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.ForeColor = System.Drawing.Color.Black
        Me.Label79.Location = New System.Drawing.Point(271, 173)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(66, 14)
        Me.Label79.TabIndex = 195
        Me.Label79.Text = "كد تفضيلي:"
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label79.Visible = False
        '
        'txtTitleT
        '
        Me.txtTitleT.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.txtTitleT.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.txtTitleT.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtTitleT.Location = New System.Drawing.Point(18, 169)
        Me.txtTitleT.Name = "txtTitleT"
        Me.txtTitleT.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtTitleT.Size = New System.Drawing.Size(181, 21)
        Me.txtTitleT.TabIndex = 200
        Me.txtTitleT.Visible = False
        '
        'txtTitleM
        '
        Me.txtTitleM.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.txtTitleM.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.txtTitleM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtTitleM.Location = New System.Drawing.Point(18, 138)
        Me.txtTitleM.Name = "txtTitleM"
        Me.txtTitleM.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtTitleM.Size = New System.Drawing.Size(181, 21)
        Me.txtTitleM.TabIndex = 197
        Me.txtTitleM.Visible = False
        '
        'txtCodeM
        '
        Me.txtCodeM.AutoSize = True
        Me.txtCodeM.FlatComboStyle = Component_Library.PopupComboBox.styles.Code
        Me.txtCodeM.ForeColor = System.Drawing.Color.DarkSeaGreen
        Me.txtCodeM.Location = New System.Drawing.Point(204, 137)
        Me.txtCodeM.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtCodeM.MaxLength = 2
        Me.txtCodeM.MoveWithEnter = False
        Me.txtCodeM.Name = "txtCodeM"
        Me.txtCodeM.ReadOnly = False
        Me.txtCodeM.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtCodeM.Size = New System.Drawing.Size(64, 24)
        Me.txtCodeM.TabIndex = 4
        Me.txtCodeM.Visible = False
        '
        'txtCodeK
        '
        Me.txtCodeK.AutoSize = True
        Me.txtCodeK.FlatComboStyle = Component_Library.PopupComboBox.styles.Code
        Me.txtCodeK.ForeColor = System.Drawing.Color.DarkSeaGreen
        Me.txtCodeK.Location = New System.Drawing.Point(204, 107)
        Me.txtCodeK.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtCodeK.MaxLength = 2
        Me.txtCodeK.MoveWithEnter = False
        Me.txtCodeK.Name = "txtCodeK"
        Me.txtCodeK.ReadOnly = False
        Me.txtCodeK.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtCodeK.Size = New System.Drawing.Size(64, 24)
        Me.txtCodeK.TabIndex = 3
        Me.txtCodeK.Visible = False
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.ForeColor = System.Drawing.Color.Black
        Me.Label80.Location = New System.Drawing.Point(271, 112)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(43, 14)
        Me.Label80.TabIndex = 198
        Me.Label80.Text = "كد كل:"
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label80.Visible = False
        '
        'dlgEmpBnk
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(378, 254)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.GroupBox1)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "xFont", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Font = My.MySettings.Default.xFont
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "dlgEmpBnk"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "dlgEmpMarkz"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnOK As Component_Library.MaskButton
    Friend WithEvents btnCancel As Component_Library.MaskButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtTitleK As System.Windows.Forms.Label
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents txtCodeT As Component_Library.PopupComboBox
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents txtTitleT As System.Windows.Forms.Label
    Friend WithEvents txtTitleM As System.Windows.Forms.Label
    Friend WithEvents txtCodeM As Component_Library.PopupComboBox
    Friend WithEvents txtCodeK As Component_Library.PopupComboBox
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents txtShbe As Component_Library.MaskTextBox
    Friend WithEvents lblMab As System.Windows.Forms.Label
    Friend WithEvents txtCode As Component_Library.MaskTextBox
    Friend WithEvents txtName As Component_Library.MaskTextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
End Class
