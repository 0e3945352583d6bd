<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptEmpMazaya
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
        Me.btnPrint = New Component_Library.MaskButton
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtPCodeTo = New Component_Library.PopupComboBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.txtPNameTo = New System.Windows.Forms.Label
        Me.txtPCodeFrom = New Component_Library.PopupComboBox
        Me.txtPNameFrom = New System.Windows.Forms.Label
        Me.grpCodes = New System.Windows.Forms.GroupBox
        Me.txtVCodeTo = New Component_Library.PopupComboBox
        Me.txtVNameTo = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtVCodeFrom = New Component_Library.PopupComboBox
        Me.txtVNameFrom = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.txtMCodeFrom = New Component_Library.PopupComboBox
        Me.txtMNameFrom = New System.Windows.Forms.Label
        Me.lblMrkz = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.txtEstkhdam = New Component_Library.PopupComboBox
        Me.txtEstkhdamName = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        Me.grpCodes.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.ForeColor = System.Drawing.Color.Navy
        Me.btnCancel.Location = New System.Drawing.Point(167, 324)
        Me.btnCancel.MaskType = Component_Library.MaskButton.Type.Exit
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnCancel.SchemeColor = Component_Library.MaskButton.Scheme.HighWhite
        Me.btnCancel.Size = New System.Drawing.Size(75, 24)
        Me.btnCancel.TabIndex = 5
        Me.btnCancel.Text = "انصراف"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'btnPrint
        '
        Me.btnPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrint.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnPrint.ForeColor = System.Drawing.Color.Navy
        Me.btnPrint.Location = New System.Drawing.Point(248, 324)
        Me.btnPrint.MaskType = Component_Library.MaskButton.Type.Print
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnPrint.SchemeColor = Component_Library.MaskButton.Scheme.HighWhite
        Me.btnPrint.Size = New System.Drawing.Size(75, 24)
        Me.btnPrint.TabIndex = 4
        Me.btnPrint.Text = "گزارش"
        Me.btnPrint.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.txtPCodeTo)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.txtPNameTo)
        Me.GroupBox1.Controls.Add(Me.txtPCodeFrom)
        Me.GroupBox1.Controls.Add(Me.txtPNameFrom)
        Me.GroupBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GroupBox1.Location = New System.Drawing.Point(8, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(319, 92)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "کد پرسنل:"
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(277, 63)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(18, 14)
        Me.Label4.TabIndex = 167
        Me.Label4.Text = "تا:"
        '
        'txtPCodeTo
        '
        Me.txtPCodeTo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPCodeTo.FlatComboStyle = Component_Library.PopupComboBox.styles.Mosazi
        Me.txtPCodeTo.Location = New System.Drawing.Point(201, 59)
        Me.txtPCodeTo.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtPCodeTo.MaxLength = 5
        Me.txtPCodeTo.MoveWithEnter = False
        Me.txtPCodeTo.Name = "txtPCodeTo"
        Me.txtPCodeTo.ReadOnly = False
        Me.txtPCodeTo.Size = New System.Drawing.Size(73, 24)
        Me.txtPCodeTo.TabIndex = 1
        '
        'Label8
        '
        Me.Label8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.AutoSize = True
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(277, 31)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(35, 14)
        Me.Label8.TabIndex = 166
        Me.Label8.Text = "از کد:"
        '
        'txtPNameTo
        '
        Me.txtPNameTo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPNameTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.txtPNameTo.Location = New System.Drawing.Point(9, 59)
        Me.txtPNameTo.Name = "txtPNameTo"
        Me.txtPNameTo.Size = New System.Drawing.Size(189, 22)
        Me.txtPNameTo.TabIndex = 164
        Me.txtPNameTo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPCodeFrom
        '
        Me.txtPCodeFrom.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPCodeFrom.FlatComboStyle = Component_Library.PopupComboBox.styles.Mosazi
        Me.txtPCodeFrom.Location = New System.Drawing.Point(201, 27)
        Me.txtPCodeFrom.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtPCodeFrom.MaxLength = 5
        Me.txtPCodeFrom.MoveWithEnter = False
        Me.txtPCodeFrom.Name = "txtPCodeFrom"
        Me.txtPCodeFrom.ReadOnly = False
        Me.txtPCodeFrom.Size = New System.Drawing.Size(73, 24)
        Me.txtPCodeFrom.TabIndex = 0
        '
        'txtPNameFrom
        '
        Me.txtPNameFrom.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPNameFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.txtPNameFrom.Location = New System.Drawing.Point(9, 27)
        Me.txtPNameFrom.Name = "txtPNameFrom"
        Me.txtPNameFrom.Size = New System.Drawing.Size(189, 22)
        Me.txtPNameFrom.TabIndex = 162
        Me.txtPNameFrom.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'grpCodes
        '
        Me.grpCodes.Controls.Add(Me.txtVCodeTo)
        Me.grpCodes.Controls.Add(Me.txtVNameTo)
        Me.grpCodes.Controls.Add(Me.Label5)
        Me.grpCodes.Controls.Add(Me.txtVCodeFrom)
        Me.grpCodes.Controls.Add(Me.txtVNameFrom)
        Me.grpCodes.Controls.Add(Me.Label7)
        Me.grpCodes.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.grpCodes.Location = New System.Drawing.Point(8, 162)
        Me.grpCodes.Name = "grpCodes"
        Me.grpCodes.Size = New System.Drawing.Size(319, 90)
        Me.grpCodes.TabIndex = 2
        Me.grpCodes.TabStop = False
        Me.grpCodes.Text = "انتخاب واحد:"
        '
        'txtVCodeTo
        '
        Me.txtVCodeTo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtVCodeTo.FlatComboStyle = Component_Library.PopupComboBox.styles.Mosazi
        Me.txtVCodeTo.Location = New System.Drawing.Point(206, 59)
        Me.txtVCodeTo.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtVCodeTo.MaxLength = 2
        Me.txtVCodeTo.MoveWithEnter = False
        Me.txtVCodeTo.Name = "txtVCodeTo"
        Me.txtVCodeTo.ReadOnly = False
        Me.txtVCodeTo.Size = New System.Drawing.Size(68, 24)
        Me.txtVCodeTo.TabIndex = 1
        '
        'txtVNameTo
        '
        Me.txtVNameTo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtVNameTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.txtVNameTo.Location = New System.Drawing.Point(9, 59)
        Me.txtVNameTo.Name = "txtVNameTo"
        Me.txtVNameTo.Size = New System.Drawing.Size(194, 22)
        Me.txtVNameTo.TabIndex = 165
        Me.txtVNameTo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(277, 63)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(18, 14)
        Me.Label5.TabIndex = 163
        Me.Label5.Text = "تا:"
        '
        'txtVCodeFrom
        '
        Me.txtVCodeFrom.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtVCodeFrom.FlatComboStyle = Component_Library.PopupComboBox.styles.Mosazi
        Me.txtVCodeFrom.Location = New System.Drawing.Point(206, 27)
        Me.txtVCodeFrom.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtVCodeFrom.MaxLength = 2
        Me.txtVCodeFrom.MoveWithEnter = False
        Me.txtVCodeFrom.Name = "txtVCodeFrom"
        Me.txtVCodeFrom.ReadOnly = False
        Me.txtVCodeFrom.Size = New System.Drawing.Size(68, 24)
        Me.txtVCodeFrom.TabIndex = 0
        '
        'txtVNameFrom
        '
        Me.txtVNameFrom.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtVNameFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.txtVNameFrom.Location = New System.Drawing.Point(9, 27)
        Me.txtVNameFrom.Name = "txtVNameFrom"
        Me.txtVNameFrom.Size = New System.Drawing.Size(194, 22)
        Me.txtVNameFrom.TabIndex = 162
        Me.txtVNameFrom.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(277, 31)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(35, 14)
        Me.Label7.TabIndex = 160
        Me.Label7.Text = "از کد:"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.txtMCodeFrom)
        Me.GroupBox2.Controls.Add(Me.txtMNameFrom)
        Me.GroupBox2.Controls.Add(Me.lblMrkz)
        Me.GroupBox2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GroupBox2.Location = New System.Drawing.Point(8, 100)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(319, 60)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "انتخاب مرکز:"
        '
        'txtMCodeFrom
        '
        Me.txtMCodeFrom.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMCodeFrom.FlatComboStyle = Component_Library.PopupComboBox.styles.Mosazi
        Me.txtMCodeFrom.Location = New System.Drawing.Point(206, 27)
        Me.txtMCodeFrom.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtMCodeFrom.MaxLength = 2
        Me.txtMCodeFrom.MoveWithEnter = False
        Me.txtMCodeFrom.Name = "txtMCodeFrom"
        Me.txtMCodeFrom.ReadOnly = False
        Me.txtMCodeFrom.Size = New System.Drawing.Size(68, 24)
        Me.txtMCodeFrom.TabIndex = 0
        '
        'txtMNameFrom
        '
        Me.txtMNameFrom.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMNameFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.txtMNameFrom.Location = New System.Drawing.Point(9, 27)
        Me.txtMNameFrom.Name = "txtMNameFrom"
        Me.txtMNameFrom.Size = New System.Drawing.Size(194, 22)
        Me.txtMNameFrom.TabIndex = 162
        Me.txtMNameFrom.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMrkz
        '
        Me.lblMrkz.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblMrkz.AutoSize = True
        Me.lblMrkz.ForeColor = System.Drawing.Color.Black
        Me.lblMrkz.Location = New System.Drawing.Point(277, 31)
        Me.lblMrkz.Name = "lblMrkz"
        Me.lblMrkz.Size = New System.Drawing.Size(24, 14)
        Me.lblMrkz.TabIndex = 160
        Me.lblMrkz.Text = "کد:"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.txtEstkhdam)
        Me.GroupBox3.Controls.Add(Me.txtEstkhdamName)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GroupBox3.Location = New System.Drawing.Point(8, 254)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(319, 60)
        Me.GroupBox3.TabIndex = 3
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "نوع استخدام:"
        '
        'txtEstkhdam
        '
        Me.txtEstkhdam.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtEstkhdam.FlatComboStyle = Component_Library.PopupComboBox.styles.Mosazi
        Me.txtEstkhdam.Location = New System.Drawing.Point(206, 27)
        Me.txtEstkhdam.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtEstkhdam.MaxLength = 2
        Me.txtEstkhdam.MoveWithEnter = False
        Me.txtEstkhdam.Name = "txtEstkhdam"
        Me.txtEstkhdam.ReadOnly = False
        Me.txtEstkhdam.Size = New System.Drawing.Size(68, 24)
        Me.txtEstkhdam.TabIndex = 0
        '
        'txtEstkhdamName
        '
        Me.txtEstkhdamName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtEstkhdamName.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.txtEstkhdamName.Location = New System.Drawing.Point(9, 27)
        Me.txtEstkhdamName.Name = "txtEstkhdamName"
        Me.txtEstkhdamName.Size = New System.Drawing.Size(194, 22)
        Me.txtEstkhdamName.TabIndex = 162
        Me.txtEstkhdamName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(277, 31)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(24, 14)
        Me.Label2.TabIndex = 160
        Me.Label2.Text = "کد:"
        '
        'rptEmpMazaya
        '
        Me.AcceptButton = Me.btnPrint
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 15)
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(335, 355)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.grpCodes)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnPrint)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "xFont", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Font = My.MySettings.Default.xFont
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "rptEmpMazaya"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "صورت حقوق و دستمزد و مزایای کارکنان"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.grpCodes.ResumeLayout(False)
        Me.grpCodes.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnCancel As Component_Library.MaskButton
    Friend WithEvents btnPrint As Component_Library.MaskButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtPCodeFrom As Component_Library.PopupComboBox
    Friend WithEvents txtPNameFrom As System.Windows.Forms.Label
    Friend WithEvents grpCodes As System.Windows.Forms.GroupBox
    Friend WithEvents txtVCodeTo As Component_Library.PopupComboBox
    Friend WithEvents txtVNameTo As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtVCodeFrom As Component_Library.PopupComboBox
    Friend WithEvents txtVNameFrom As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtPCodeTo As Component_Library.PopupComboBox
    Friend WithEvents txtPNameTo As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents txtMCodeFrom As Component_Library.PopupComboBox
    Friend WithEvents txtMNameFrom As System.Windows.Forms.Label
    Friend WithEvents lblMrkz As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents txtEstkhdam As Component_Library.PopupComboBox
    Friend WithEvents txtEstkhdamName As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
End Class
