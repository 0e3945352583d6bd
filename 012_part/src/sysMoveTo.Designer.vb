<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class sysMoveTo
    Inherits clsForm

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
        Me.colNo = New Component_Library.DataGridRowSelectedColumnControl
        Me.colDate = New Component_Library.DataGridRowSelectedColumnControl
        Me.colMab = New Component_Library.DataGridRowSelectedColumnControl
        Me.colBank = New Component_Library.DataGridRowSelectedColumnControl
        Me.colKind = New Component_Library.DataGridRowSelectedColumnControl
        Me.colAcc = New Component_Library.DataGridRowSelectedColumnControl
        Me.colName = New Component_Library.DataGridRowSelectedColumnControl
        Me.cmbDaftar = New Component_Library.CustomComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtYear = New Component_Library.CustomComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.btnCreate = New Component_Library.MaskButton
        Me.btnOK = New Component_Library.MaskButton
        Me.btnCancel = New Component_Library.MaskButton
        Me.grpBox = New System.Windows.Forms.GroupBox
        Me.grdHdr = New Component_Library.DataGridControl
        Me.DataGridTableStyleControl1 = New Component_Library.DataGridTableStyleControl
        Me.DataGridTableStyleControl2 = New Component_Library.DataGridTableStyleControl
        Me.colGHCodeM = New Component_Library.DataGridRowSelectedColumnControl
        Me.colGHNameM = New Component_Library.DataGridRowSelectedColumnControl
        Me.colGHNo = New Component_Library.DataGridRowSelectedColumnControl
        Me.colGHDate = New Component_Library.DataGridRowSelectedColumnControl
        Me.colGHMab = New Component_Library.DataGridRowSelectedColumnControl
        Me.colGHDateV = New Component_Library.DataGridRowSelectedColumnControl
        Me.colGHShrh = New Component_Library.DataGridRowSelectedColumnControl
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.lblCount = New System.Windows.Forms.Label
        Me.lblSum = New System.Windows.Forms.Label
        Me.grpBox.SuspendLayout()
        CType(Me.grdHdr, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'colNo
        '
        CType(Me.colNo, System.Windows.Forms.DataGridTextBoxColumn).Format = ""
        CType(Me.colNo, System.Windows.Forms.DataGridTextBoxColumn).FormatInfo = Nothing
        Me.colNo.HeaderText = "شماره چک"
        Me.colNo.MappingName = "C_Check"
        Me.colNo.NullText = ""
        Me.colNo.Width = 106
        '
        'colDate
        '
        CType(Me.colDate, System.Windows.Forms.DataGridTextBoxColumn).Format = ""
        CType(Me.colDate, System.Windows.Forms.DataGridTextBoxColumn).FormatInfo = Nothing
        Me.colDate.HeaderText = "تاریخ چک"
        Me.colDate.MappingName = "C_DateC"
        Me.colDate.Width = 40
        '
        'colMab
        '
        CType(Me.colMab, System.Windows.Forms.DataGridTextBoxColumn).Format = "###,###.###"
        CType(Me.colMab, System.Windows.Forms.DataGridTextBoxColumn).FormatInfo = Nothing
        Me.colMab.HeaderText = "مبلغ چک"
        Me.colMab.MappingName = "C_Mab"
        Me.colMab.Width = 78
        '
        'colBank
        '
        CType(Me.colBank, System.Windows.Forms.DataGridTextBoxColumn).Format = ""
        CType(Me.colBank, System.Windows.Forms.DataGridTextBoxColumn).FormatInfo = Nothing
        Me.colBank.HeaderText = "نام بانک شعبه"
        Me.colBank.MappingName = "Bank"
        Me.colBank.NullText = ""
        Me.colBank.Width = 86
        '
        'colKind
        '
        CType(Me.colKind, System.Windows.Forms.DataGridTextBoxColumn).Format = ""
        CType(Me.colKind, System.Windows.Forms.DataGridTextBoxColumn).FormatInfo = Nothing
        Me.colKind.HeaderText = "وضعیت چک"
        Me.colKind.MappingName = "C_KindName"
        Me.colKind.NullText = ""
        Me.colKind.Width = 78
        '
        'colAcc
        '
        CType(Me.colAcc, System.Windows.Forms.DataGridTextBoxColumn).Format = ""
        CType(Me.colAcc, System.Windows.Forms.DataGridTextBoxColumn).FormatInfo = Nothing
        Me.colAcc.HeaderText = "شماره حساب"
        Me.colAcc.MappingName = "C_Hesab"
        Me.colAcc.NullText = ""
        Me.colAcc.Width = 56
        '
        'colName
        '
        CType(Me.colName, System.Windows.Forms.DataGridTextBoxColumn).Format = ""
        CType(Me.colName, System.Windows.Forms.DataGridTextBoxColumn).FormatInfo = Nothing
        Me.colName.HeaderText = "نام شخص"
        Me.colName.MappingName = "C_Name"
        Me.colName.NullText = ""
        Me.colName.Width = 38
        '
        'cmbDaftar
        '
        Me.cmbDaftar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbDaftar.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDaftar.FlatComboStyle = Component_Library.CustomComboBox.styles.Light
        Me.cmbDaftar.Location = New System.Drawing.Point(303, 26)
        Me.cmbDaftar.Name = "cmbDaftar"
        Me.cmbDaftar.Size = New System.Drawing.Size(216, 21)
        Me.cmbDaftar.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(521, 30)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(46, 13)
        Me.Label2.TabIndex = 19
        Me.Label2.Text = "نام دفتر:"
        '
        'txtYear
        '
        Me.txtYear.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtYear.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.txtYear.FlatComboStyle = Component_Library.CustomComboBox.styles.Light
        Me.txtYear.Location = New System.Drawing.Point(86, 26)
        Me.txtYear.Name = "txtYear"
        Me.txtYear.Size = New System.Drawing.Size(78, 21)
        Me.txtYear.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(166, 30)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(99, 13)
        Me.Label1.TabIndex = 18
        Me.Label1.Text = "انتقال به سال مالي:"
        '
        'btnCreate
        '
        Me.btnCreate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnCreate.BackColor = System.Drawing.Color.MistyRose
        Me.btnCreate.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.btnCreate.ForeColor = System.Drawing.Color.MediumVioletRed
        Me.btnCreate.Location = New System.Drawing.Point(8, 413)
        Me.btnCreate.MaskType = Component_Library.MaskButton.Type.GraphicButton
        Me.btnCreate.Name = "btnCreate"
        Me.btnCreate.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnCreate.SchemeColor = Component_Library.MaskButton.Scheme.Red
        Me.btnCreate.Size = New System.Drawing.Size(96, 23)
        Me.btnCreate.TabIndex = 6
        Me.btnCreate.Text = "ايجاد سال مالي"
        Me.btnCreate.UseVisualStyleBackColor = False
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.BackColor = System.Drawing.Color.MistyRose
        Me.btnOK.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.btnOK.ForeColor = System.Drawing.Color.MediumVioletRed
        Me.btnOK.Location = New System.Drawing.Point(509, 413)
        Me.btnOK.MaskType = Component_Library.MaskButton.Type.GraphicButton
        Me.btnOK.Name = "btnOK"
        Me.btnOK.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnOK.SchemeColor = Component_Library.MaskButton.Scheme.Red
        Me.btnOK.Size = New System.Drawing.Size(96, 23)
        Me.btnOK.TabIndex = 4
        Me.btnOK.Text = "تاييد"
        Me.btnOK.UseVisualStyleBackColor = False
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.BackColor = System.Drawing.Color.MistyRose
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.btnCancel.ForeColor = System.Drawing.Color.MediumVioletRed
        Me.btnCancel.Location = New System.Drawing.Point(405, 413)
        Me.btnCancel.MaskType = Component_Library.MaskButton.Type.GraphicButton
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnCancel.SchemeColor = Component_Library.MaskButton.Scheme.Red
        Me.btnCancel.Size = New System.Drawing.Size(96, 23)
        Me.btnCancel.TabIndex = 5
        Me.btnCancel.Text = "انصراف"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'grpBox
        '
        Me.grpBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpBox.Controls.Add(Me.Label1)
        Me.grpBox.Controls.Add(Me.txtYear)
        Me.grpBox.Controls.Add(Me.Label2)
        Me.grpBox.Controls.Add(Me.cmbDaftar)
        Me.grpBox.ForeColor = System.Drawing.Color.SaddleBrown
        Me.grpBox.Location = New System.Drawing.Point(9, 342)
        Me.grpBox.Name = "grpBox"
        Me.grpBox.Size = New System.Drawing.Size(594, 65)
        Me.grpBox.TabIndex = 3
        Me.grpBox.TabStop = False
        Me.grpBox.Text = "دفتر و سال مالي را انتخاب نماييد:"
        '
        'grdHdr
        '
        Me.grdHdr.AlternatingBackColor = System.Drawing.Color.OldLace
        Me.grdHdr.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdHdr.BackColor = System.Drawing.Color.OldLace
        Me.grdHdr.BackgroundColor = System.Drawing.Color.LightGray
        Me.grdHdr.CaptionBackColor = System.Drawing.Color.OldLace
        Me.grdHdr.CaptionForeColor = System.Drawing.Color.SaddleBrown
        Me.grdHdr.CaptionText = "مشاهده لیست"
        Me.grdHdr.ColumnResize = -1
        Me.grdHdr.DataMember = ""
        Me.grdHdr.FlatMode = True
        Me.grdHdr.ForeColor = System.Drawing.Color.FromArgb(CType(CType(156, Byte), Integer), CType(CType(86, Byte), Integer), CType(CType(84, Byte), Integer))
        Me.grdHdr.GridLineColor = System.Drawing.Color.Tan
        Me.grdHdr.HeaderBackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.grdHdr.HeaderForeColor = System.Drawing.Color.White
        Me.grdHdr.LinkColor = System.Drawing.Color.Navy
        Me.grdHdr.Location = New System.Drawing.Point(8, 12)
        Me.grdHdr.MoveWithEnter = False
        Me.grdHdr.Name = "grdHdr"
        Me.grdHdr.ReadOnly = True
        Me.grdHdr.RowHeaderWidth = 16
        Me.grdHdr.SchemeColor = Component_Library.DataGridControl.Scheme.LightOrang
        Me.grdHdr.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(173, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.grdHdr.SelectionForeColor = System.Drawing.Color.BlanchedAlmond
        Me.grdHdr.SetColumnSize = 0
        Me.grdHdr.Size = New System.Drawing.Size(597, 299)
        Me.grdHdr.TabIndex = 1
        Me.grdHdr.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyleControl1, Me.DataGridTableStyleControl2})
        Me.grdHdr.Tip = False
        '
        'DataGridTableStyleControl1
        '
        Me.DataGridTableStyleControl1.AlternatingBackColor = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.DataGridTableStyleControl1.BackColor = System.Drawing.Color.OldLace
        Me.DataGridTableStyleControl1.DataGrid = Me.grdHdr
        Me.DataGridTableStyleControl1.ForeColor = System.Drawing.Color.SaddleBrown
        Me.DataGridTableStyleControl1.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.colNo, Me.colDate, Me.colMab, Me.colBank, Me.colKind, Me.colAcc, Me.colName})
        Me.DataGridTableStyleControl1.GridLineColor = System.Drawing.Color.Gainsboro
        Me.DataGridTableStyleControl1.HeaderBackColor = System.Drawing.Color.FromArgb(CType(CType(121, Byte), Integer), CType(CType(67, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.DataGridTableStyleControl1.HeaderForeColor = System.Drawing.Color.WhiteSmoke
        Me.DataGridTableStyleControl1.RowHeaderWidth = 16
        Me.DataGridTableStyleControl1.SchemeColor = Component_Library.DataGridTableStyleControl.Scheme.LightOrang
        Me.DataGridTableStyleControl1.SelectionBackColor = System.Drawing.Color.Sienna
        Me.DataGridTableStyleControl1.SelectionForeColor = System.Drawing.Color.BlanchedAlmond
        '
        'DataGridTableStyleControl2
        '
        Me.DataGridTableStyleControl2.AlternatingBackColor = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.DataGridTableStyleControl2.BackColor = System.Drawing.Color.OldLace
        Me.DataGridTableStyleControl2.DataGrid = Me.grdHdr
        Me.DataGridTableStyleControl2.ForeColor = System.Drawing.Color.SaddleBrown
        Me.DataGridTableStyleControl2.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.colGHCodeM, Me.colGHNameM, Me.colGHNo, Me.colGHDate, Me.colGHMab, Me.colGHDateV, Me.colGHShrh})
        Me.DataGridTableStyleControl2.GridLineColor = System.Drawing.Color.Gainsboro
        Me.DataGridTableStyleControl2.HeaderBackColor = System.Drawing.Color.FromArgb(CType(CType(121, Byte), Integer), CType(CType(67, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.DataGridTableStyleControl2.HeaderForeColor = System.Drawing.Color.WhiteSmoke
        Me.DataGridTableStyleControl2.RowHeaderWidth = 16
        Me.DataGridTableStyleControl2.SchemeColor = Component_Library.DataGridTableStyleControl.Scheme.LightOrang
        Me.DataGridTableStyleControl2.SelectionBackColor = System.Drawing.Color.Sienna
        Me.DataGridTableStyleControl2.SelectionForeColor = System.Drawing.Color.BlanchedAlmond
        '
        'colGHCodeM
        '
        CType(Me.colGHCodeM, System.Windows.Forms.DataGridTextBoxColumn).Format = ""
        CType(Me.colGHCodeM, System.Windows.Forms.DataGridTextBoxColumn).FormatInfo = Nothing
        Me.colGHCodeM.HeaderText = "کد شخص"
        Me.colGHCodeM.MappingName = "M_Code"
        Me.colGHCodeM.NullText = ""
        Me.colGHCodeM.Width = 70
        '
        'colGHNameM
        '
        CType(Me.colGHNameM, System.Windows.Forms.DataGridTextBoxColumn).Format = ""
        CType(Me.colGHNameM, System.Windows.Forms.DataGridTextBoxColumn).FormatInfo = Nothing
        Me.colGHNameM.HeaderText = "نام شخص"
        Me.colGHNameM.MappingName = "M_Name"
        Me.colGHNameM.NullText = ""
        CType(Me.colGHNameM, System.Windows.Forms.DataGridTextBoxColumn).ReadOnly = True
        Me.colGHNameM.Width = 110
        '
        'colGHNo
        '
        CType(Me.colGHNo, System.Windows.Forms.DataGridTextBoxColumn).Format = ""
        CType(Me.colGHNo, System.Windows.Forms.DataGridTextBoxColumn).FormatInfo = Nothing
        Me.colGHNo.HeaderText = "شماره قسط"
        Me.colGHNo.MappingName = "GH_No"
        Me.colGHNo.NullText = ""
        CType(Me.colGHNo, System.Windows.Forms.DataGridTextBoxColumn).ReadOnly = True
        Me.colGHNo.Width = 70
        '
        'colGHDate
        '
        CType(Me.colGHDate, System.Windows.Forms.DataGridTextBoxColumn).Format = ""
        CType(Me.colGHDate, System.Windows.Forms.DataGridTextBoxColumn).FormatInfo = Nothing
        Me.colGHDate.HeaderText = "تاريخ قسط"
        Me.colGHDate.MappingName = "GH_Date"
        Me.colGHDate.NullText = "____/__/__"
        Me.colGHDate.Width = 85
        '
        'colGHMab
        '
        CType(Me.colGHMab, System.Windows.Forms.DataGridTextBoxColumn).Format = ""
        CType(Me.colGHMab, System.Windows.Forms.DataGridTextBoxColumn).FormatInfo = Nothing
        Me.colGHMab.HeaderText = "مبلغ قسط"
        Me.colGHMab.MappingName = "GH_Mab"
        Me.colGHMab.NullText = "0"
        Me.colGHMab.Width = 85
        '
        'colGHDateV
        '
        CType(Me.colGHDateV, System.Windows.Forms.DataGridTextBoxColumn).Format = ""
        CType(Me.colGHDateV, System.Windows.Forms.DataGridTextBoxColumn).FormatInfo = Nothing
        Me.colGHDateV.HeaderText = "تاريخ پرداخت"
        Me.colGHDateV.MappingName = "GH_DateV"
        Me.colGHDateV.NullText = "____/__/__"
        Me.colGHDateV.Width = 85
        '
        'colGHShrh
        '
        CType(Me.colGHShrh, System.Windows.Forms.DataGridTextBoxColumn).Format = ""
        CType(Me.colGHShrh, System.Windows.Forms.DataGridTextBoxColumn).FormatInfo = Nothing
        Me.colGHShrh.HeaderText = "شرح"
        Me.colGHShrh.MappingName = "GH_Shrh"
        Me.colGHShrh.NullText = ""
        Me.colGHShrh.Width = 625
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label3.Location = New System.Drawing.Point(311, 317)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(55, 13)
        Me.Label3.TabIndex = 19
        Me.Label3.Text = "تعداد چک:"
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label4.Location = New System.Drawing.Point(158, 315)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(54, 13)
        Me.Label4.TabIndex = 20
        Me.Label4.Text = "جمع مبلغ:"
        '
        'lblCount
        '
        Me.lblCount.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblCount.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCount.Location = New System.Drawing.Point(234, 312)
        Me.lblCount.Name = "lblCount"
        Me.lblCount.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblCount.Size = New System.Drawing.Size(76, 25)
        Me.lblCount.TabIndex = 21
        Me.lblCount.Text = "0"
        Me.lblCount.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSum
        '
        Me.lblSum.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblSum.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSum.Location = New System.Drawing.Point(9, 311)
        Me.lblSum.Name = "lblSum"
        Me.lblSum.Size = New System.Drawing.Size(144, 25)
        Me.lblSum.TabIndex = 22
        Me.lblSum.Text = "0"
        Me.lblSum.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sysMoveTo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(612, 449)
        Me.Controls.Add(Me.lblSum)
        Me.Controls.Add(Me.lblCount)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.grdHdr)
        Me.Controls.Add(Me.btnCreate)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.grpBox)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "xFont", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Font = My.MySettings.Default.xFont
        Me.KeyPreview = True
        Me.MinimizeBox = False
        Me.Name = "sysMoveTo"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text = "sysMoveTo"
        Me.grpBox.ResumeLayout(False)
        Me.grpBox.PerformLayout()
        CType(Me.grdHdr, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents grdHdr As Component_Library.DataGridControl
    Friend WithEvents DataGridTableStyleControl1 As Component_Library.DataGridTableStyleControl
    Friend WithEvents DataGridTableStyleControl2 As Component_Library.DataGridTableStyleControl
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lblCount As System.Windows.Forms.Label
    Friend WithEvents lblSum As System.Windows.Forms.Label
    Friend WithEvents cmbDaftar As Component_Library.CustomComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtYear As Component_Library.CustomComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnCreate As Component_Library.MaskButton
    Friend WithEvents btnOK As Component_Library.MaskButton
    Friend WithEvents btnCancel As Component_Library.MaskButton
    Friend WithEvents grpBox As System.Windows.Forms.GroupBox
    Friend WithEvents colNo As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents colDate As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents colBank As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents colMab As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents colKind As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents colName As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents colAcc As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents colGHNo As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents colGHDate As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents colGHDateV As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents colGHCodeM As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents colGHNameM As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents colGHShrh As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents colGHMab As Component_Library.DataGridRowSelectedColumnControl
End Class
