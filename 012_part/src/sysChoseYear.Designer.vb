<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class sysChoseYear
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.cmbDaftar = New Component_Library.CustomComboBox
        Me.cmbYear = New Component_Library.CustomComboBox
        Me.cmbMarkz = New Component_Library.CustomComboBox
        Me.txtDateF = New Component_Library.MaskTextBox
        Me.txtDateE = New Component_Library.MaskTextBox
        Me.btnOK = New Component_Library.MaskButton
        Me.btnCancel = New Component_Library.MaskButton
        Me.btnCreate = New Component_Library.MaskButton
        Me.btnDelete = New Component_Library.MaskButton
        Me.cmbCompany = New Component_Library.CustomComboBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.MaskButton1 = New Component_Library.MaskButton
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(381, 48)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(46, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "نام دفتر:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(369, 80)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(58, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "سال مالی:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(379, 112)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(48, 13)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "نام مرکز:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(342, 145)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(85, 13)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "تاریخ شروع دوره:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(103, 145)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(76, 13)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "تاریخ پایان دوره:"
        '
        'cmbDaftar
        '
        Me.cmbDaftar.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDaftar.FlatComboStyle = Component_Library.CustomComboBox.styles.style1
        Me.cmbDaftar.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbDaftar.Location = New System.Drawing.Point(12, 45)
        Me.cmbDaftar.Name = "cmbDaftar"
        Me.cmbDaftar.Size = New System.Drawing.Size(325, 22)
        Me.cmbDaftar.TabIndex = 1
        '
        'cmbYear
        '
        Me.cmbYear.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbYear.FlatComboStyle = Component_Library.CustomComboBox.styles.style1
        Me.cmbYear.Font = New System.Drawing.Font("B Mitra", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.cmbYear.Location = New System.Drawing.Point(264, 71)
        Me.cmbYear.Name = "cmbYear"
        Me.cmbYear.Size = New System.Drawing.Size(73, 31)
        Me.cmbYear.TabIndex = 2
        '
        'cmbMarkz
        '
        Me.cmbMarkz.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMarkz.FlatComboStyle = Component_Library.CustomComboBox.styles.style1
        Me.cmbMarkz.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbMarkz.Location = New System.Drawing.Point(12, 107)
        Me.cmbMarkz.Name = "cmbMarkz"
        Me.cmbMarkz.Size = New System.Drawing.Size(325, 21)
        Me.cmbMarkz.TabIndex = 3
        '
        'txtDateF
        '
        Me.txtDateF.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtDateF.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDateF.FlatComboStyle = Component_Library.MaskTextBox.styles.style1
        Me.txtDateF.Font = New System.Drawing.Font("B Mitra", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.txtDateF.Location = New System.Drawing.Point(249, 139)
        Me.txtDateF.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtDateF.MaxFixLength = 0
        Me.txtDateF.MaxFloatLength = 0
        Me.txtDateF.MaxValue = Nothing
        Me.txtDateF.MinValue = Nothing
        Me.txtDateF.MoveWithEnter = False
        Me.txtDateF.Name = "txtDateF"
        Me.txtDateF.ReadOnly = True
        Me.txtDateF.Size = New System.Drawing.Size(88, 30)
        Me.txtDateF.TabIndex = 8
        '
        'txtDateE
        '
        Me.txtDateE.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtDateE.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDateE.FlatComboStyle = Component_Library.MaskTextBox.styles.style1
        Me.txtDateE.Font = New System.Drawing.Font("B Mitra", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.txtDateE.Location = New System.Drawing.Point(11, 139)
        Me.txtDateE.MaskType = Component_Library.MaskTextBox.Type.Numeric
        Me.txtDateE.MaxFixLength = 0
        Me.txtDateE.MaxFloatLength = 0
        Me.txtDateE.MaxValue = Nothing
        Me.txtDateE.MinValue = Nothing
        Me.txtDateE.MoveWithEnter = False
        Me.txtDateE.Name = "txtDateE"
        Me.txtDateE.ReadOnly = True
        Me.txtDateE.Size = New System.Drawing.Size(88, 30)
        Me.txtDateE.TabIndex = 9
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnOK.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOK.ForeColor = System.Drawing.Color.Navy
        Me.btnOK.Location = New System.Drawing.Point(338, 185)
        Me.btnOK.MaskType = Component_Library.MaskButton.Type.Second
        Me.btnOK.Name = "btnOK"
        Me.btnOK.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnOK.SchemeColor = Component_Library.MaskButton.Scheme.Custom1
        Me.btnOK.Size = New System.Drawing.Size(90, 23)
        Me.btnOK.TabIndex = 10
        Me.btnOK.Text = "تایید"
        Me.btnOK.UseVisualStyleBackColor = False
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.ForeColor = System.Drawing.Color.Navy
        Me.btnCancel.Location = New System.Drawing.Point(245, 185)
        Me.btnCancel.MaskType = Component_Library.MaskButton.Type.Third
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnCancel.SchemeColor = Component_Library.MaskButton.Scheme.Custom1
        Me.btnCancel.Size = New System.Drawing.Size(90, 23)
        Me.btnCancel.TabIndex = 11
        Me.btnCancel.Text = "انصراف"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'btnCreate
        '
        Me.btnCreate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnCreate.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnCreate.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCreate.ForeColor = System.Drawing.Color.Navy
        Me.btnCreate.Location = New System.Drawing.Point(119, 185)
        Me.btnCreate.MaskType = Component_Library.MaskButton.Type.None
        Me.btnCreate.Name = "btnCreate"
        Me.btnCreate.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnCreate.SchemeColor = Component_Library.MaskButton.Scheme.Custom1
        Me.btnCreate.Size = New System.Drawing.Size(106, 23)
        Me.btnCreate.TabIndex = 12
        Me.btnCreate.Text = "ایجاد سال مالی"
        Me.btnCreate.UseVisualStyleBackColor = False
        '
        'btnDelete
        '
        Me.btnDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnDelete.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnDelete.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDelete.ForeColor = System.Drawing.Color.Navy
        Me.btnDelete.Location = New System.Drawing.Point(10, 185)
        Me.btnDelete.MaskType = Component_Library.MaskButton.Type.None
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnDelete.SchemeColor = Component_Library.MaskButton.Scheme.Custom1
        Me.btnDelete.Size = New System.Drawing.Size(106, 23)
        Me.btnDelete.TabIndex = 13
        Me.btnDelete.Text = "حذف سال مالی"
        Me.btnDelete.UseVisualStyleBackColor = False
        '
        'cmbCompany
        '
        Me.cmbCompany.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCompany.FlatComboStyle = Component_Library.CustomComboBox.styles.style1
        Me.cmbCompany.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbCompany.Location = New System.Drawing.Point(12, 12)
        Me.cmbCompany.Name = "cmbCompany"
        Me.cmbCompany.Size = New System.Drawing.Size(325, 22)
        Me.cmbCompany.TabIndex = 0
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(360, 15)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(67, 13)
        Me.Label6.TabIndex = 14
        Me.Label6.Text = "نام موسسه:"
        '
        'MaskButton1
        '
        Me.MaskButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MaskButton1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MaskButton1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaskButton1.ForeColor = System.Drawing.Color.Navy
        Me.MaskButton1.Location = New System.Drawing.Point(12, 75)
        Me.MaskButton1.MaskType = Component_Library.MaskButton.Type.Second
        Me.MaskButton1.Name = "MaskButton1"
        Me.MaskButton1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.MaskButton1.SchemeColor = Component_Library.MaskButton.Scheme.Custom1
        Me.MaskButton1.Size = New System.Drawing.Size(90, 23)
        Me.MaskButton1.TabIndex = 15
        Me.MaskButton1.Text = "Rejester"
        Me.MaskButton1.UseVisualStyleBackColor = False
        Me.MaskButton1.Visible = False
        '
        'sysChoseYear
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(444, 225)
        Me.Controls.Add(Me.MaskButton1)
        Me.Controls.Add(Me.cmbCompany)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnCreate)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.txtDateE)
        Me.Controls.Add(Me.txtDateF)
        Me.Controls.Add(Me.cmbMarkz)
        Me.Controls.Add(Me.cmbYear)
        Me.Controls.Add(Me.cmbDaftar)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "sysChoseYear"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "انتخاب سال مالی"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents cmbCompany As Component_Library.CustomComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cmbDaftar As Component_Library.CustomComboBox
    Friend WithEvents cmbYear As Component_Library.CustomComboBox
    Friend WithEvents cmbMarkz As Component_Library.CustomComboBox
    Friend WithEvents btnCancel As Component_Library.MaskButton
    Friend WithEvents btnOK As Component_Library.MaskButton
    Friend WithEvents txtDateF As Component_Library.MaskTextBox
    Friend WithEvents txtDateE As Component_Library.MaskTextBox
    Friend WithEvents btnCreate As Component_Library.MaskButton
    Friend WithEvents btnDelete As Component_Library.MaskButton
    Friend WithEvents MaskButton1 As Component_Library.MaskButton

End Class
