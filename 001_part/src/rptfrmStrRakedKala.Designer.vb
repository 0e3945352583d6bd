<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptfrmStrRakedKala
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
        Me.txtDateFrom = New Component_Library.PopupComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.cmbAnbar = New Component_Library.PopupComboBox
        Me.btnCancel = New Component_Library.MaskButton
        Me.btnReport = New Component_Library.MaskButton
        Me.Label2 = New System.Windows.Forms.Label
        Me.cmbMarkaz = New Component_Library.PopupComboBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.txtTitleFromGrp = New System.Windows.Forms.Label
        Me.txtFromGrp = New Component_Library.PopupComboBox
        Me.txtToGrp = New Component_Library.PopupComboBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtTitleToGrp = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtAnbar = New System.Windows.Forms.Label
        Me.txtMarkaz = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtDateFrom
        '
        Me.txtDateFrom.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDateFrom.FlatComboStyle = Component_Library.PopupComboBox.styles.Flat
        Me.txtDateFrom.Location = New System.Drawing.Point(118, 191)
        Me.txtDateFrom.MaskType = Component_Library.MaskTextBox.Type.LongDate
        Me.txtDateFrom.MaxLength = 6
        Me.txtDateFrom.MoveWithEnter = False
        Me.txtDateFrom.Name = "txtDateFrom"
        Me.txtDateFrom.ReadOnly = False
        Me.txtDateFrom.Size = New System.Drawing.Size(80, 23)
        Me.txtDateFrom.TabIndex = 3
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(202, 193)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(59, 13)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = "از این تاریخ:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'cmbAnbar
        '
        Me.cmbAnbar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbAnbar.FlatComboStyle = Component_Library.PopupComboBox.styles.Flat
        Me.cmbAnbar.Location = New System.Drawing.Point(145, 11)
        Me.cmbAnbar.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.cmbAnbar.MaxLength = 2
        Me.cmbAnbar.MoveWithEnter = False
        Me.cmbAnbar.Name = "cmbAnbar"
        Me.cmbAnbar.ReadOnly = False
        Me.cmbAnbar.Size = New System.Drawing.Size(53, 23)
        Me.cmbAnbar.TabIndex = 0
        Me.cmbAnbar.Tag = "0"
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.btnCancel.Location = New System.Drawing.Point(94, 225)
        Me.btnCancel.MaskType = Component_Library.MaskButton.Type.Cancel
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnCancel.SchemeColor = Component_Library.MaskButton.Scheme.Office2007
        Me.btnCancel.Size = New System.Drawing.Size(78, 20)
        Me.btnCancel.TabIndex = 5
        Me.btnCancel.Text = "انصراف"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'btnReport
        '
        Me.btnReport.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnReport.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnReport.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.btnReport.Location = New System.Drawing.Point(174, 225)
        Me.btnReport.MaskType = Component_Library.MaskButton.Type.Report
        Me.btnReport.Name = "btnReport"
        Me.btnReport.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnReport.SchemeColor = Component_Library.MaskButton.Scheme.Office2007
        Me.btnReport.Size = New System.Drawing.Size(78, 20)
        Me.btnReport.TabIndex = 4
        Me.btnReport.Text = "گزارش"
        Me.btnReport.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(209, 15)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(28, 13)
        Me.Label2.TabIndex = 15
        Me.Label2.Text = "انبار:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'cmbMarkaz
        '
        Me.cmbMarkaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbMarkaz.FlatComboStyle = Component_Library.PopupComboBox.styles.Flat
        Me.cmbMarkaz.Location = New System.Drawing.Point(146, 14)
        Me.cmbMarkaz.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.cmbMarkaz.MaxLength = 2
        Me.cmbMarkaz.MoveWithEnter = False
        Me.cmbMarkaz.Name = "cmbMarkaz"
        Me.cmbMarkaz.ReadOnly = False
        Me.cmbMarkaz.Size = New System.Drawing.Size(53, 23)
        Me.cmbMarkaz.TabIndex = 0
        Me.cmbMarkaz.Tag = "0"
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(209, 18)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(32, 13)
        Me.Label5.TabIndex = 17
        Me.Label5.Text = "مركز:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.txtTitleFromGrp)
        Me.GroupBox1.Controls.Add(Me.txtFromGrp)
        Me.GroupBox1.Controls.Add(Me.txtToGrp)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.txtTitleToGrp)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.ForeColor = System.Drawing.Color.DarkGreen
        Me.GroupBox1.Location = New System.Drawing.Point(7, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(246, 89)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "محدوده گروه كالا"
        '
        'txtTitleFromGrp
        '
        Me.txtTitleFromGrp.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTitleFromGrp.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtTitleFromGrp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtTitleFromGrp.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.txtTitleFromGrp.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.txtTitleFromGrp.Location = New System.Drawing.Point(6, 29)
        Me.txtTitleFromGrp.Name = "txtTitleFromGrp"
        Me.txtTitleFromGrp.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtTitleFromGrp.Size = New System.Drawing.Size(132, 19)
        Me.txtTitleFromGrp.TabIndex = 57
        '
        'txtFromGrp
        '
        Me.txtFromGrp.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtFromGrp.FlatComboStyle = Component_Library.PopupComboBox.styles.Flat
        Me.txtFromGrp.ForeColor = System.Drawing.Color.DarkSeaGreen
        Me.txtFromGrp.Location = New System.Drawing.Point(141, 28)
        Me.txtFromGrp.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtFromGrp.MaxLength = 3
        Me.txtFromGrp.MoveWithEnter = False
        Me.txtFromGrp.Name = "txtFromGrp"
        Me.txtFromGrp.ReadOnly = False
        Me.txtFromGrp.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtFromGrp.Size = New System.Drawing.Size(53, 23)
        Me.txtFromGrp.TabIndex = 0
        '
        'txtToGrp
        '
        Me.txtToGrp.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtToGrp.FlatComboStyle = Component_Library.PopupComboBox.styles.Flat
        Me.txtToGrp.ForeColor = System.Drawing.Color.DarkSeaGreen
        Me.txtToGrp.Location = New System.Drawing.Point(141, 52)
        Me.txtToGrp.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtToGrp.MaxLength = 3
        Me.txtToGrp.MoveWithEnter = False
        Me.txtToGrp.Name = "txtToGrp"
        Me.txtToGrp.ReadOnly = False
        Me.txtToGrp.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtToGrp.Size = New System.Drawing.Size(53, 23)
        Me.txtToGrp.TabIndex = 1
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(198, 55)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(40, 13)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "تا گروه:"
        '
        'txtTitleToGrp
        '
        Me.txtTitleToGrp.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTitleToGrp.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtTitleToGrp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtTitleToGrp.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.txtTitleToGrp.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.txtTitleToGrp.Location = New System.Drawing.Point(6, 53)
        Me.txtTitleToGrp.Name = "txtTitleToGrp"
        Me.txtTitleToGrp.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtTitleToGrp.Size = New System.Drawing.Size(132, 21)
        Me.txtTitleToGrp.TabIndex = 56
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(198, 31)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(41, 13)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "از گروه:"
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(7, 193)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(113, 13)
        Me.Label4.TabIndex = 18
        Me.Label4.Text = "به بعد فروش نشده اند."
        '
        'txtAnbar
        '
        Me.txtAnbar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAnbar.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtAnbar.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtAnbar.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.txtAnbar.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.txtAnbar.Location = New System.Drawing.Point(9, 11)
        Me.txtAnbar.Name = "txtAnbar"
        Me.txtAnbar.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtAnbar.Size = New System.Drawing.Size(129, 21)
        Me.txtAnbar.TabIndex = 59
        '
        'txtMarkaz
        '
        Me.txtMarkaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMarkaz.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtMarkaz.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtMarkaz.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.txtMarkaz.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.txtMarkaz.Location = New System.Drawing.Point(11, 15)
        Me.txtMarkaz.Name = "txtMarkaz"
        Me.txtMarkaz.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtMarkaz.Size = New System.Drawing.Size(129, 21)
        Me.txtMarkaz.TabIndex = 58
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.txtAnbar)
        Me.GroupBox2.Controls.Add(Me.cmbAnbar)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Location = New System.Drawing.Point(7, 98)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(246, 38)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.Controls.Add(Me.txtMarkaz)
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.cmbMarkaz)
        Me.GroupBox3.Location = New System.Drawing.Point(7, 140)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(246, 41)
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.TabStop = False
        '
        'rptfrmStrRakedKala
        '
        Me.AcceptButton = Me.btnReport
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 14)
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(261, 254)
        Me.Controls.Add(Me.txtDateFrom)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnReport)
        Me.Controls.Add(Me.Label1)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "xFont", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Font = My.MySettings.Default.xFont
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "rptfrmStrRakedKala"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "گزارش كالاهای راكد(فروش نشده)"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtAnbar As System.Windows.Forms.Label
    Friend WithEvents txtMarkaz As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnCancel As Component_Library.MaskButton
    Friend WithEvents btnReport As Component_Library.MaskButton
    Friend WithEvents cmbAnbar As Component_Library.PopupComboBox
    Friend WithEvents txtDateFrom As Component_Library.PopupComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmbMarkaz As Component_Library.PopupComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtTitleFromGrp As System.Windows.Forms.Label
    Friend WithEvents txtFromGrp As Component_Library.PopupComboBox
    Friend WithEvents txtToGrp As Component_Library.PopupComboBox
    Friend WithEvents txtTitleToGrp As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
End Class
