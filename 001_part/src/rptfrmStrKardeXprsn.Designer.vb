<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptfrmStrKardeXprsn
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
        Me.cmbMarkaz = New Component_Library.PopupComboBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.cmbKala = New Component_Library.PopupComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.btnCancel = New Component_Library.MaskButton
        Me.btnReport = New Component_Library.MaskButton
        Me.cmbAnbar = New Component_Library.PopupComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.grpGoroh = New System.Windows.Forms.GroupBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtDateTo = New Component_Library.PopupComboBox
        Me.txtDateFrom = New Component_Library.PopupComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtKala = New System.Windows.Forms.Label
        Me.txtAnbar = New System.Windows.Forms.Label
        Me.txtMarkaz = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtPrsnName = New System.Windows.Forms.Label
        Me.cmbPrsn = New Component_Library.PopupComboBox
        Me.grpGoroh.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmbMarkaz
        '
        Me.cmbMarkaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbMarkaz.FlatComboStyle = Component_Library.PopupComboBox.styles.Style2
        Me.cmbMarkaz.Location = New System.Drawing.Point(191, 96)
        Me.cmbMarkaz.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.cmbMarkaz.MaxLength = 2
        Me.cmbMarkaz.MoveWithEnter = False
        Me.cmbMarkaz.Name = "cmbMarkaz"
        Me.cmbMarkaz.ReadOnly = False
        Me.cmbMarkaz.Size = New System.Drawing.Size(60, 23)
        Me.cmbMarkaz.TabIndex = 3
        Me.cmbMarkaz.Tag = "0"
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(251, 98)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(32, 13)
        Me.Label5.TabIndex = 27
        Me.Label5.Text = "مركز:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'cmbKala
        '
        Me.cmbKala.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbKala.FlatComboStyle = Component_Library.PopupComboBox.styles.Style2
        Me.cmbKala.Location = New System.Drawing.Point(191, 41)
        Me.cmbKala.MaskType = Component_Library.MaskTextBox.Type.None
        Me.cmbKala.MaxLength = 32767
        Me.cmbKala.MoveWithEnter = False
        Me.cmbKala.Name = "cmbKala"
        Me.cmbKala.ReadOnly = False
        Me.cmbKala.Size = New System.Drawing.Size(60, 23)
        Me.cmbKala.TabIndex = 1
        Me.cmbKala.Tag = "0"
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(253, 71)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(28, 13)
        Me.Label2.TabIndex = 26
        Me.Label2.Text = "انبار:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.btnCancel.Location = New System.Drawing.Point(129, 209)
        Me.btnCancel.MaskType = Component_Library.MaskButton.Type.Cancel
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnCancel.SchemeColor = Component_Library.MaskButton.Scheme.Olive
        Me.btnCancel.Size = New System.Drawing.Size(76, 23)
        Me.btnCancel.TabIndex = 6
        Me.btnCancel.Text = "انصراف"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'btnReport
        '
        Me.btnReport.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnReport.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnReport.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.btnReport.Location = New System.Drawing.Point(209, 209)
        Me.btnReport.MaskType = Component_Library.MaskButton.Type.Report
        Me.btnReport.Name = "btnReport"
        Me.btnReport.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnReport.SchemeColor = Component_Library.MaskButton.Scheme.Olive
        Me.btnReport.Size = New System.Drawing.Size(76, 23)
        Me.btnReport.TabIndex = 5
        Me.btnReport.Text = "گزارش"
        Me.btnReport.UseVisualStyleBackColor = False
        '
        'cmbAnbar
        '
        Me.cmbAnbar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbAnbar.FlatComboStyle = Component_Library.PopupComboBox.styles.Style2
        Me.cmbAnbar.Location = New System.Drawing.Point(191, 68)
        Me.cmbAnbar.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.cmbAnbar.MaxLength = 2
        Me.cmbAnbar.MoveWithEnter = False
        Me.cmbAnbar.Name = "cmbAnbar"
        Me.cmbAnbar.ReadOnly = False
        Me.cmbAnbar.Size = New System.Drawing.Size(60, 23)
        Me.cmbAnbar.TabIndex = 2
        Me.cmbAnbar.Tag = "0"
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(253, 43)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(26, 13)
        Me.Label3.TabIndex = 25
        Me.Label3.Text = "كالا:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'grpGoroh
        '
        Me.grpGoroh.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpGoroh.Controls.Add(Me.Label4)
        Me.grpGoroh.Controls.Add(Me.txtDateTo)
        Me.grpGoroh.Controls.Add(Me.txtDateFrom)
        Me.grpGoroh.Controls.Add(Me.Label1)
        Me.grpGoroh.ForeColor = System.Drawing.Color.DarkGreen
        Me.grpGoroh.Location = New System.Drawing.Point(12, 125)
        Me.grpGoroh.Name = "grpGoroh"
        Me.grpGoroh.Size = New System.Drawing.Size(267, 78)
        Me.grpGoroh.TabIndex = 4
        Me.grpGoroh.TabStop = False
        Me.grpGoroh.Text = "محدوده تاريخ"
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(155, 47)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(41, 13)
        Me.Label4.TabIndex = 15
        Me.Label4.Text = "تا تاريخ:"
        '
        'txtDateTo
        '
        Me.txtDateTo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDateTo.FlatComboStyle = Component_Library.PopupComboBox.styles.Style2
        Me.txtDateTo.Location = New System.Drawing.Point(69, 44)
        Me.txtDateTo.MaskType = Component_Library.MaskTextBox.Type.LongDate
        Me.txtDateTo.MaxLength = 6
        Me.txtDateTo.MoveWithEnter = False
        Me.txtDateTo.Name = "txtDateTo"
        Me.txtDateTo.ReadOnly = False
        Me.txtDateTo.Size = New System.Drawing.Size(80, 23)
        Me.txtDateTo.TabIndex = 1
        '
        'txtDateFrom
        '
        Me.txtDateFrom.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDateFrom.FlatComboStyle = Component_Library.PopupComboBox.styles.Style2
        Me.txtDateFrom.Location = New System.Drawing.Point(69, 16)
        Me.txtDateFrom.MaskType = Component_Library.MaskTextBox.Type.LongDate
        Me.txtDateFrom.MaxLength = 6
        Me.txtDateFrom.MoveWithEnter = False
        Me.txtDateFrom.Name = "txtDateFrom"
        Me.txtDateFrom.ReadOnly = False
        Me.txtDateFrom.Size = New System.Drawing.Size(80, 23)
        Me.txtDateFrom.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(155, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(42, 13)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = "از تاريخ:"
        '
        'txtKala
        '
        Me.txtKala.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtKala.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtKala.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtKala.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.txtKala.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.txtKala.Location = New System.Drawing.Point(11, 42)
        Me.txtKala.Name = "txtKala"
        Me.txtKala.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtKala.Size = New System.Drawing.Size(174, 18)
        Me.txtKala.TabIndex = 6
        '
        'txtAnbar
        '
        Me.txtAnbar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAnbar.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtAnbar.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtAnbar.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.txtAnbar.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.txtAnbar.Location = New System.Drawing.Point(12, 70)
        Me.txtAnbar.Name = "txtAnbar"
        Me.txtAnbar.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtAnbar.Size = New System.Drawing.Size(173, 19)
        Me.txtAnbar.TabIndex = 7
        '
        'txtMarkaz
        '
        Me.txtMarkaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMarkaz.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtMarkaz.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtMarkaz.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.txtMarkaz.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.txtMarkaz.Location = New System.Drawing.Point(12, 98)
        Me.txtMarkaz.Name = "txtMarkaz"
        Me.txtMarkaz.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtMarkaz.Size = New System.Drawing.Size(173, 19)
        Me.txtMarkaz.TabIndex = 8
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(252, 14)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(42, 13)
        Me.Label6.TabIndex = 30
        Me.Label6.Text = "شخص:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtPrsnName
        '
        Me.txtPrsnName.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPrsnName.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtPrsnName.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtPrsnName.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.txtPrsnName.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.txtPrsnName.Location = New System.Drawing.Point(12, 13)
        Me.txtPrsnName.Name = "txtPrsnName"
        Me.txtPrsnName.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtPrsnName.Size = New System.Drawing.Size(173, 18)
        Me.txtPrsnName.TabIndex = 29
        '
        'cmbPrsn
        '
        Me.cmbPrsn.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbPrsn.FlatComboStyle = Component_Library.PopupComboBox.styles.Style2
        Me.cmbPrsn.Location = New System.Drawing.Point(190, 12)
        Me.cmbPrsn.MaskType = Component_Library.MaskTextBox.Type.None
        Me.cmbPrsn.MaxLength = 32767
        Me.cmbPrsn.MoveWithEnter = False
        Me.cmbPrsn.Name = "cmbPrsn"
        Me.cmbPrsn.ReadOnly = False
        Me.cmbPrsn.Size = New System.Drawing.Size(60, 23)
        Me.cmbPrsn.TabIndex = 0
        Me.cmbPrsn.Tag = "0"
        '
        'rptfrmStrKardeXprsn
        '
        Me.AcceptButton = Me.btnReport
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 14)
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(295, 240)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.txtPrsnName)
        Me.Controls.Add(Me.cmbPrsn)
        Me.Controls.Add(Me.txtMarkaz)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.txtAnbar)
        Me.Controls.Add(Me.btnReport)
        Me.Controls.Add(Me.cmbAnbar)
        Me.Controls.Add(Me.grpGoroh)
        Me.Controls.Add(Me.txtKala)
        Me.Controls.Add(Me.cmbKala)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.cmbMarkaz)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "xFont", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Font = My.MySettings.Default.xFont
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "rptfrmStrKardeXprsn"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "گزارش حق العمل کاری شخص خاص"
        Me.grpGoroh.ResumeLayout(False)
        Me.grpGoroh.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtKala As System.Windows.Forms.Label
    Friend WithEvents txtAnbar As System.Windows.Forms.Label
    Friend WithEvents txtMarkaz As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtPrsnName As System.Windows.Forms.Label
    Friend WithEvents cmbPrsn As Component_Library.PopupComboBox
    Friend WithEvents cmbMarkaz As Component_Library.PopupComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cmbKala As Component_Library.PopupComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnCancel As Component_Library.MaskButton
    Friend WithEvents btnReport As Component_Library.MaskButton
    Friend WithEvents cmbAnbar As Component_Library.PopupComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents grpGoroh As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtDateTo As Component_Library.PopupComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtDateFrom As Component_Library.PopupComboBox
End Class
