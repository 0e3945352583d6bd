Partial Class empPersonly
    Inherits clsForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart5()
        '
        'grdLbaskar
        '
        Me.grdLbaskar.Size = New System.Drawing.Size(707, 234)
        Me.grdLbaskar.TabIndex = 5
        Me.grdLbaskar.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyleControl8})
        Me.grdLbaskar.Tip = False
        '
        'DataGridTableStyleControl8
        '
        Me.DataGridTableStyleControl8.AlternatingBackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.DataGridTableStyleControl8.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.DataGridTableStyleControl8.DataGrid = Me.grdLbaskar
        Me.DataGridTableStyleControl8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(104, Byte), Integer), CType(CType(13, Byte), Integer))
        Me.DataGridTableStyleControl8.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.colLRadif, Me.colLKName, Me.colLDateD, Me.colLDateP, Me.colLShrh})
        Me.DataGridTableStyleControl8.GridLineColor = System.Drawing.Color.Tan
        Me.DataGridTableStyleControl8.HeaderBackColor = System.Drawing.Color.FromArgb(CType(CType(148, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(18, Byte), Integer))
        Me.DataGridTableStyleControl8.HeaderForeColor = System.Drawing.Color.White
        Me.DataGridTableStyleControl8.RowHeaderWidth = 16
        Me.DataGridTableStyleControl8.SchemeColor = Component_Library.DataGridTableStyleControl.Scheme.Financial2
        Me.DataGridTableStyleControl8.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(173, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.DataGridTableStyleControl8.SelectionForeColor = System.Drawing.Color.BlanchedAlmond
        '
        'colLRadif
        '
        Me.colLRadif.Format = ""
        Me.colLRadif.FormatInfo = Nothing
        Me.colLRadif.HeaderText = "ردیف"
        Me.colLRadif.MappingName = "Radif"
        Me.colLRadif.Width = 50
        '
        'colLKName
        '
        Me.colLKName.Format = ""
        Me.colLKName.FormatInfo = Nothing
        Me.colLKName.HeaderText = "نوع لباس"
        Me.colLKName.MappingName = "LK_Name"
        Me.colLKName.Width = 150
        '
        'colLDateD
        '
        Me.colLDateD.Format = ""
        Me.colLDateD.FormatInfo = Nothing
        Me.colLDateD.HeaderText = "تاریخ دریافت"
        Me.colLDateD.MappingName = "L_DateD"
        Me.colLDateD.Width = 80
        '
        'colLDateP
        '
        Me.colLDateP.Format = ""
        Me.colLDateP.FormatInfo = Nothing
        Me.colLDateP.HeaderText = "تاریخ پرداخت"
        Me.colLDateP.MappingName = "L_DateP"
        Me.colLDateP.Width = 80
        '
        'colLShrh
        '
        Me.colLShrh.Format = ""
        Me.colLShrh.FormatInfo = Nothing
        Me.colLShrh.HeaderText = "توضیحات"
        Me.colLShrh.MappingName = "L_Shrh"
        Me.colLShrh.Width = 75
        '
        'txtL_No
        '
        Me.txtL_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtL_No.FlatComboStyle = Component_Library.PopupComboBox.styles.Encart
        Me.txtL_No.Location = New System.Drawing.Point(540, 32)
        Me.txtL_No.MaskType = Component_Library.MaskTextBox.Type.Digit
        Me.txtL_No.MaxLength = 2
        Me.txtL_No.MoveWithEnter = False
        Me.txtL_No.Name = "txtL_No"
        Me.txtL_No.ReadOnly = False
        Me.txtL_No.Size = New System.Drawing.Size(68, 24)
        Me.txtL_No.TabIndex = 0
        '
        'Label69
        '
        Me.Label69.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label69.AutoSize = True
        Me.Label69.Location = New System.Drawing.Point(618, 35)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(56, 14)
        Me.Label69.TabIndex = 171
        Me.Label69.Text = "نوع لباس:"
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'cmdSetAcc4Person
        '
        Me.cmdSetAcc4Person.CommandText = "[emp_SetAcc4Person]"
        Me.cmdSetAcc4Person.CommandType = System.Data.CommandType.StoredProcedure
        Me.cmdSetAcc4Person.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.NVarChar, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing), New System.Data.SqlClient.SqlParameter("@Kol", System.Data.SqlDbType.VarChar, 2), New System.Data.SqlClient.SqlParameter("@Mon", System.Data.SqlDbType.VarChar, 2), New System.Data.SqlClient.SqlParameter("@Taf", System.Data.SqlDbType.VarChar, 4), New System.Data.SqlClient.SqlParameter("@Title", System.Data.SqlDbType.NVarChar, 40)})
        '
        'btnNext
        '
        Me.btnNext.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNext.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnNext.Location = New System.Drawing.Point(460, 18)
        Me.btnNext.MaskType = Component_Library.MaskButton.Type.OK
        Me.btnNext.Name = "btnNext"
        Me.btnNext.SchemeColor = Component_Library.MaskButton.Scheme.Silver_And_Black
        Me.btnNext.Size = New System.Drawing.Size(35, 22)
        Me.btnNext.TabIndex = 124
        Me.btnNext.Text = "<"
        '
        'btnPreview
        '
        Me.btnPreview.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPreview.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnPreview.Location = New System.Drawing.Point(573, 18)
        Me.btnPreview.MaskType = Component_Library.MaskButton.Type.OK
        Me.btnPreview.Name = "btnPreview"
        Me.btnPreview.SchemeColor = Component_Library.MaskButton.Scheme.Silver_And_Black
        Me.btnPreview.Size = New System.Drawing.Size(35, 22)
        Me.btnPreview.TabIndex = 123
        Me.btnPreview.Text = ">"
        '
        'txtFullName
        '
        Me.txtFullName.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtFullName.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.txtFullName.Location = New System.Drawing.Point(9, 18)
        Me.txtFullName.Name = "txtFullName"
        Me.txtFullName.Size = New System.Drawing.Size(327, 22)
        Me.txtFullName.TabIndex = 1
        Me.txtFullName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label24
        '
        Me.Label24.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(341, 22)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(103, 14)
        Me.Label24.TabIndex = 121
        Me.Label24.Text = "نام و نام خانوادگی:"
        '
        'txtPCode
        '
        Me.txtPCode.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPCode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPCode.FlatComboStyle = Component_Library.MaskTextBox.styles.Encart
        Me.txtPCode.Location = New System.Drawing.Point(498, 18)
        Me.txtPCode.MaskType = Component_Library.MaskTextBox.Type.Digit
        Me.txtPCode.MaxFixLength = 0
        Me.txtPCode.MaxFloatLength = 0
        Me.txtPCode.MaxLength = 5
        Me.txtPCode.MaxValue = Nothing
        Me.txtPCode.MinValue = Nothing
        Me.txtPCode.MoveWithEnter = False
        Me.txtPCode.Name = "txtPCode"
        Me.txtPCode.Size = New System.Drawing.Size(72, 22)
        Me.txtPCode.TabIndex = 0
        '
        'Label25
        '
        Me.Label25.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(612, 22)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(88, 14)
        Me.Label25.TabIndex = 119
        Me.Label25.Text = "شماره پرسنلی:"
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.txtPCode)
        Me.GroupBox1.Controls.Add(Me.Label25)
        Me.GroupBox1.Controls.Add(Me.btnNext)
        Me.GroupBox1.Controls.Add(Me.txtFullName)
        Me.GroupBox1.Controls.Add(Me.Label24)
        Me.GroupBox1.Controls.Add(Me.btnPreview)
        Me.GroupBox1.Location = New System.Drawing.Point(10, 2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(720, 51)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'btnEdit
        '
        Me.btnEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEdit.AutoSize = True
        Me.btnEdit.BackColor = System.Drawing.Color.Salmon
        Me.btnEdit.ForeColor = System.Drawing.Color.Maroon
        Me.btnEdit.Location = New System.Drawing.Point(484, 553)
        Me.btnEdit.MaskType = Component_Library.MaskButton.Type.Edit
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnEdit.SchemeColor = Component_Library.MaskButton.Scheme.Silver_And_Black
        Me.btnEdit.Size = New System.Drawing.Size(131, 24)
        Me.btnEdit.TabIndex = 6
        Me.btnEdit.Text = "ويرايش: Ctrl_Enter"
        Me.btnEdit.UseVisualStyleBackColor = False
        '
        'btnAdd
        '
        Me.btnAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAdd.AutoSize = True
        Me.btnAdd.BackColor = System.Drawing.Color.Salmon
        Me.btnAdd.ForeColor = System.Drawing.Color.Maroon
        Me.btnAdd.Location = New System.Drawing.Point(619, 553)
        Me.btnAdd.MaskType = Component_Library.MaskButton.Type.Add
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnAdd.SchemeColor = Component_Library.MaskButton.Scheme.Silver_And_Black
        Me.btnAdd.Size = New System.Drawing.Size(111, 24)
        Me.btnAdd.TabIndex = 5
        Me.btnAdd.Text = "اضافه: Insert"
        Me.btnAdd.UseVisualStyleBackColor = False
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.AutoSize = True
        Me.btnCancel.BackColor = System.Drawing.Color.Salmon
        Me.btnCancel.ForeColor = System.Drawing.Color.Maroon
        Me.btnCancel.Location = New System.Drawing.Point(15, 553)
        Me.btnCancel.MaskType = Component_Library.MaskButton.Type.Cancel
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnCancel.SchemeColor = Component_Library.MaskButton.Scheme.Silver_And_Black
        Me.btnCancel.Size = New System.Drawing.Size(106, 24)
        Me.btnCancel.TabIndex = 12
        Me.btnCancel.Text = "انصراف"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnOK.AutoSize = True
        Me.btnOK.BackColor = System.Drawing.Color.Salmon
        Me.btnOK.ForeColor = System.Drawing.Color.Maroon
        Me.btnOK.Location = New System.Drawing.Point(124, 553)
        Me.btnOK.MaskType = Component_Library.MaskButton.Type.OK
        Me.btnOK.Name = "btnOK"
        Me.btnOK.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnOK.SchemeColor = Component_Library.MaskButton.Scheme.Silver_And_Black
        Me.btnOK.Size = New System.Drawing.Size(106, 24)
        Me.btnOK.TabIndex = 11
        Me.btnOK.Text = "تایید"
        Me.btnOK.UseVisualStyleBackColor = False
        '
        'btnDelRow
        '
        Me.btnDelRow.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDelRow.AutoSize = True
        Me.btnDelRow.BackColor = System.Drawing.Color.Salmon
        Me.btnDelRow.ForeColor = System.Drawing.Color.Maroon
        Me.btnDelRow.Location = New System.Drawing.Point(507, 553)
        Me.btnDelRow.MaskType = Component_Library.MaskButton.Type.Cancel
        Me.btnDelRow.Name = "btnDelRow"
        Me.btnDelRow.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnDelRow.SchemeColor = Component_Library.MaskButton.Scheme.Silver_And_Black
        Me.btnDelRow.Size = New System.Drawing.Size(106, 24)
        Me.btnDelRow.TabIndex = 14
        Me.btnDelRow.Text = "حذف ردیف"
        Me.btnDelRow.UseVisualStyleBackColor = False
        '
        'btnAddRow
        '
        Me.btnAddRow.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAddRow.AutoSize = True
        Me.btnAddRow.BackColor = System.Drawing.Color.Salmon
        Me.btnAddRow.ForeColor = System.Drawing.Color.Maroon
        Me.btnAddRow.Location = New System.Drawing.Point(619, 553)
        Me.btnAddRow.MaskType = Component_Library.MaskButton.Type.OK
        Me.btnAddRow.Name = "btnAddRow"
        Me.btnAddRow.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnAddRow.SchemeColor = Component_Library.MaskButton.Scheme.Silver_And_Black
        Me.btnAddRow.Size = New System.Drawing.Size(111, 24)
        Me.btnAddRow.TabIndex = 13
        Me.btnAddRow.Text = "ردیف جدید"
        Me.btnAddRow.UseVisualStyleBackColor = False
        '
        'MaskTextBox2
        '
        Me.MaskTextBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MaskTextBox2.BackColor = System.Drawing.Color.Snow
        Me.MaskTextBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MaskTextBox2.FlatComboStyle = Component_Library.MaskTextBox.styles.Encart
        Me.MaskTextBox2.Location = New System.Drawing.Point(296, 20)
        Me.MaskTextBox2.MaskType = Component_Library.MaskTextBox.Type.None
        Me.MaskTextBox2.MaxFixLength = 0
        Me.MaskTextBox2.MaxFloatLength = 0
        Me.MaskTextBox2.MaxLength = 6
        Me.MaskTextBox2.MaxValue = Nothing
        Me.MaskTextBox2.MinValue = Nothing
        Me.MaskTextBox2.MoveWithEnter = True
        Me.MaskTextBox2.Name = "MaskTextBox2"
        Me.MaskTextBox2.Size = New System.Drawing.Size(223, 20)
        Me.MaskTextBox2.TabIndex = 172
        '
        'PopupComboBox2
        '
        Me.PopupComboBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PopupComboBox2.FlatComboStyle = Component_Library.PopupComboBox.styles.Encart
        Me.PopupComboBox2.Location = New System.Drawing.Point(521, 20)
        Me.PopupComboBox2.MaskType = Component_Library.MaskTextBox.Type.Digit
        Me.PopupComboBox2.MaxLength = 2
        Me.PopupComboBox2.MoveWithEnter = False
        Me.PopupComboBox2.Name = "PopupComboBox2"
        Me.PopupComboBox2.ReadOnly = False
        Me.PopupComboBox2.Size = New System.Drawing.Size(68, 22)
        Me.PopupComboBox2.TabIndex = 170
        '
        'Label70
        '
        Me.Label70.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label70.AutoSize = True
        Me.Label70.Location = New System.Drawing.Point(596, 24)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(92, 13)
        Me.Label70.TabIndex = 171
        Me.Label70.Text = "نوع مدرک تحصیلی:"
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'empPersonly
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(742, 588)
        Me.Controls.Add(Me.btnEdit)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnDelRow)
        Me.Controls.Add(Me.btnAddRow)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "xFont", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Font = My.MySettings.Default.xFont
        Me.KeyPreview = True
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(750, 484)
        Me.Name = "empPersonly"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text = " "
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.TabControl1.ResumeLayout(False)
        Me.tpShow.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.grdPersonly, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpPersonl1.ResumeLayout(False)
        Me.tpPersonl1.PerformLayout()
        Me.grpPic.ResumeLayout(False)
        CType(Me.imgPic, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.tpPersonl2.ResumeLayout(False)
        Me.tpPersonl2.PerformLayout()
        Me.tpTakfol.ResumeLayout(False)
        Me.tpTakfol.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.grdTakfol, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpMorkhsi.ResumeLayout(False)
        Me.tpMorkhsi.PerformLayout()
        CType(Me.grdMorkhsi, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpMamoriat.ResumeLayout(False)
        Me.tpMamoriat.PerformLayout()
        CType(Me.grdMamoriat, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpTahsil.ResumeLayout(False)
        Me.tpTahsil.PerformLayout()
        CType(Me.grdTahsil, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpAmozesh.ResumeLayout(False)
        Me.tpAmozesh.PerformLayout()
        CType(Me.grdAmozesh, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpLbaskar.ResumeLayout(False)
        Me.tpLbaskar.PerformLayout()
        CType(Me.grdLbaskar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
