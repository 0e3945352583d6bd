<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class strCalcMojEnd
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
        Me.lblTitle = New Component_Library.CustomLabel
        Me.grd = New Component_Library.DataGridControl
        Me.DataGridTableStyleControl1 = New Component_Library.DataGridTableStyleControl
        Me.colRadif = New Component_Library.DataGridTextBoxColumnControl
        Me.colAnbar = New Component_Library.DataGridTextBoxColumnControl
        Me.colCode = New Component_Library.DataGridTextBoxColumnControl
        Me.colName = New Component_Library.DataGridTextBoxColumnControl
        Me.colEndMoj = New Component_Library.DataGridTextBoxColumnControl
        Me.colEndArzesh = New Component_Library.DataGridTextBoxColumnControl
        Me.colArzeshKol = New Component_Library.DataGridTextBoxColumnControl
        Me.StatusBar = New System.Windows.Forms.StatusBar
        Me.StatusBarPanel1 = New System.Windows.Forms.StatusBarPanel
        Me.StatusBarPanel2 = New System.Windows.Forms.StatusBarPanel
        Me.StatusBarPanel3 = New System.Windows.Forms.StatusBarPanel
        Me.stbFlag = New System.Windows.Forms.StatusBarPanel
        Me.btnOK = New Component_Library.MaskButton
        Me.btnCancel = New Component_Library.MaskButton
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.lblSumKhales = New System.Windows.Forms.Label
        Me.lblMoj = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.lblSumArzesh = New System.Windows.Forms.Label
        Me.cmdInsHdr = New System.Data.SqlClient.SqlCommand
        CType(Me.grd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBarPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBarPanel3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.stbFlag, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblTitle
        '
        Me.lblTitle.Color1 = System.Drawing.Color.Transparent
        Me.lblTitle.Color2 = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.lblTitle.DataBindings.Add(New System.Windows.Forms.Binding("Size", My.MySettings.Default, "tSize", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.lblTitle.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "tFont", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.lblTitle.DataBindings.Add(New System.Windows.Forms.Binding("TextAlign", My.MySettings.Default, "tAlign", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.lblTitle.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblTitle.Effect = Component_Library.CustomLabel.Effect3D.Raised01
        Me.lblTitle.Font = My.MySettings.Default.tFont
        Me.lblTitle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.lblTitle.LinearGradient = Component_Library.CustomLabel.LinearGradients.Vertical
        Me.lblTitle.Location = New System.Drawing.Point(0, 0)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblTitle.Shadow = System.Drawing.Color.DimGray
        Me.lblTitle.Size = My.MySettings.Default.tSize
        Me.lblTitle.TabIndex = 73
        Me.lblTitle.Text = "انبار"
        Me.lblTitle.TextAlign = My.MySettings.Default.tAlign
        '
        'grd
        '
        Me.grd.AllowSorting = False
        Me.grd.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grd.BackgroundColor = System.Drawing.Color.LightGray
        Me.grd.CaptionBackColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(14, Byte), Integer))
        Me.grd.CaptionForeColor = System.Drawing.Color.Honeydew
        Me.grd.CaptionText = "اقلام کالا (F2)"
        Me.grd.ColumnResize = -1
        Me.grd.DataMember = ""
        Me.grd.FlatMode = True
        Me.grd.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.grd.Location = New System.Drawing.Point(8, 48)
        Me.grd.MoveWithEnter = True
        Me.grd.Name = "grd"
        Me.grd.RowHeaderWidth = 16
        Me.grd.SchemeColor = Component_Library.DataGridControl.Scheme.teal
        Me.grd.SetColumnSize = 0
        Me.grd.Size = New System.Drawing.Size(776, 423)
        Me.grd.TabIndex = 74
        Me.grd.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyleControl1})
        Me.grd.Tip = False
        '
        'DataGridTableStyleControl1
        '
        Me.DataGridTableStyleControl1.AlternatingBackColor = System.Drawing.Color.GhostWhite
        Me.DataGridTableStyleControl1.BackColor = System.Drawing.Color.Honeydew
        Me.DataGridTableStyleControl1.DataGrid = Me.grd
        Me.DataGridTableStyleControl1.ForeColor = System.Drawing.Color.DarkGreen
        Me.DataGridTableStyleControl1.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.colRadif, Me.colAnbar, Me.colCode, Me.colName, Me.colEndMoj, Me.colEndArzesh, Me.colArzeshKol})
        Me.DataGridTableStyleControl1.GridLineColor = System.Drawing.Color.Gainsboro
        Me.DataGridTableStyleControl1.HeaderBackColor = System.Drawing.Color.Green
        Me.DataGridTableStyleControl1.HeaderForeColor = System.Drawing.Color.WhiteSmoke
        Me.DataGridTableStyleControl1.LinkColor = System.Drawing.Color.Teal
        Me.DataGridTableStyleControl1.PreferredRowHeight = 20
        Me.DataGridTableStyleControl1.RowHeaderWidth = 16
        Me.DataGridTableStyleControl1.SchemeColor = Component_Library.DataGridTableStyleControl.Scheme.green
        Me.DataGridTableStyleControl1.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(65, Byte), Integer))
        Me.DataGridTableStyleControl1.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        '
        'colRadif
        '
        Me.colRadif.CellType = Component_Library.DataGridTextBoxColumnControl.txtType.txt
        Me.colRadif.DefaultValue = ""
        Me.colRadif.Format = ""
        Me.colRadif.FormatInfo = Nothing
        Me.colRadif.HeaderText = "ردیف"
        Me.colRadif.MappingName = "Radif"
        Me.colRadif.MaskType = Component_Library.DataGridTextBoxColumnControl.Type.None
        Me.colRadif.MaxFixLength = 0
        Me.colRadif.MaxFloatLength = 0
        Me.colRadif.MaxLength = 32767
        Me.colRadif.ReadOnly = True
        Me.colRadif.txt = ""
        Me.colRadif.Width = 50
        '
        'colAnbar
        '
        Me.colAnbar.CellType = Component_Library.DataGridTextBoxColumnControl.txtType.txt
        Me.colAnbar.DefaultValue = ""
        Me.colAnbar.Format = ""
        Me.colAnbar.FormatInfo = Nothing
        Me.colAnbar.HeaderText = "نام انبار"
        Me.colAnbar.MappingName = "A_Name"
        Me.colAnbar.MaskType = Component_Library.DataGridTextBoxColumnControl.Type.None
        Me.colAnbar.MaxFixLength = 0
        Me.colAnbar.MaxFloatLength = 0
        Me.colAnbar.MaxLength = 32767
        Me.colAnbar.NullText = ""
        Me.colAnbar.ReadOnly = True
        Me.colAnbar.txt = ""
        Me.colAnbar.Width = 83
        '
        'colCode
        '
        Me.colCode.CellType = Component_Library.DataGridTextBoxColumnControl.txtType.txt
        Me.colCode.DefaultValue = ""
        Me.colCode.Format = ""
        Me.colCode.FormatInfo = Nothing
        Me.colCode.HeaderText = "کد کالا"
        Me.colCode.MappingName = "K_Code"
        Me.colCode.MaskType = Component_Library.DataGridTextBoxColumnControl.Type.None
        Me.colCode.MaxFixLength = 0
        Me.colCode.MaxFloatLength = 0
        Me.colCode.MaxLength = 32767
        Me.colCode.NullText = ""
        Me.colCode.ReadOnly = True
        Me.colCode.txt = ""
        Me.colCode.Width = 67
        '
        'colName
        '
        Me.colName.CellType = Component_Library.DataGridTextBoxColumnControl.txtType.txt
        Me.colName.DefaultValue = ""
        Me.colName.Format = ""
        Me.colName.FormatInfo = Nothing
        Me.colName.HeaderText = "نام کالا"
        Me.colName.MappingName = "K_Name"
        Me.colName.MaskType = Component_Library.DataGridTextBoxColumnControl.Type.None
        Me.colName.MaxFixLength = 0
        Me.colName.MaxFloatLength = 0
        Me.colName.MaxLength = 32767
        Me.colName.NullText = ""
        Me.colName.ReadOnly = True
        Me.colName.txt = ""
        Me.colName.Width = 260
        '
        'colEndMoj
        '
        Me.colEndMoj.CellType = Component_Library.DataGridTextBoxColumnControl.txtType.txt
        Me.colEndMoj.DefaultValue = ""
        Me.colEndMoj.Format = ""
        Me.colEndMoj.FormatInfo = Nothing
        Me.colEndMoj.HeaderText = "موجودي"
        Me.colEndMoj.MappingName = "KM_EndMoj"
        Me.colEndMoj.MaskType = Component_Library.DataGridTextBoxColumnControl.Type.Int
        Me.colEndMoj.MaxFixLength = 0
        Me.colEndMoj.MaxFloatLength = 0
        Me.colEndMoj.MaxLength = 32767
        Me.colEndMoj.NullText = "0"
        Me.colEndMoj.txt = ""
        Me.colEndMoj.Width = 75
        '
        'colEndArzesh
        '
        Me.colEndArzesh.CellType = Component_Library.DataGridTextBoxColumnControl.txtType.txt
        Me.colEndArzesh.DefaultValue = ""
        Me.colEndArzesh.Format = "###,###.###"
        Me.colEndArzesh.FormatInfo = Nothing
        Me.colEndArzesh.HeaderText = "قيمت"
        Me.colEndArzesh.MappingName = "KM_EndArzesh"
        Me.colEndArzesh.MaskType = Component_Library.DataGridTextBoxColumnControl.Type.Float_M
        Me.colEndArzesh.MaxFixLength = 0
        Me.colEndArzesh.MaxFloatLength = 0
        Me.colEndArzesh.MaxLength = 32767
        Me.colEndArzesh.NullText = ""
        Me.colEndArzesh.txt = ""
        Me.colEndArzesh.Width = 90
        '
        'colArzeshKol
        '
        Me.colArzeshKol.CellType = Component_Library.DataGridTextBoxColumnControl.txtType.txt
        Me.colArzeshKol.DefaultValue = ""
        Me.colArzeshKol.Format = "###,###.###"
        Me.colArzeshKol.FormatInfo = Nothing
        Me.colArzeshKol.HeaderText = "ارزش کل"
        Me.colArzeshKol.MappingName = "KM_EndArzeshKol"
        Me.colArzeshKol.MaskType = Component_Library.DataGridTextBoxColumnControl.Type.None
        Me.colArzeshKol.MaxFixLength = 0
        Me.colArzeshKol.MaxFloatLength = 0
        Me.colArzeshKol.MaxLength = 32767
        Me.colArzeshKol.ReadOnly = True
        Me.colArzeshKol.txt = ""
        Me.colArzeshKol.Width = 118
        '
        'StatusBar
        '
        Me.StatusBar.Location = New System.Drawing.Point(0, 563)
        Me.StatusBar.Name = "StatusBar"
        Me.StatusBar.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.StatusBarPanel1, Me.StatusBarPanel2, Me.StatusBarPanel3, Me.stbFlag})
        Me.StatusBar.ShowPanels = True
        Me.StatusBar.Size = New System.Drawing.Size(792, 22)
        Me.StatusBar.TabIndex = 77
        '
        'StatusBarPanel1
        '
        Me.StatusBarPanel1.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Spring
        Me.StatusBarPanel1.Name = "StatusBarPanel1"
        Me.StatusBarPanel1.Width = 325
        '
        'StatusBarPanel2
        '
        Me.StatusBarPanel2.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Contents
        Me.StatusBarPanel2.MinWidth = 150
        Me.StatusBarPanel2.Name = "StatusBarPanel2"
        Me.StatusBarPanel2.Width = 150
        '
        'StatusBarPanel3
        '
        Me.StatusBarPanel3.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Contents
        Me.StatusBarPanel3.MinWidth = 150
        Me.StatusBarPanel3.Name = "StatusBarPanel3"
        Me.StatusBarPanel3.Width = 150
        '
        'stbFlag
        '
        Me.stbFlag.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.stbFlag.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Contents
        Me.stbFlag.MinWidth = 150
        Me.stbFlag.Name = "stbFlag"
        Me.stbFlag.Width = 150
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnOK.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.btnOK.Location = New System.Drawing.Point(686, 529)
        Me.btnOK.MaskType = Component_Library.MaskButton.Type.OK
        Me.btnOK.Name = "btnOK"
        Me.btnOK.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnOK.SchemeColor = Component_Library.MaskButton.Scheme.teal
        Me.btnOK.Size = New System.Drawing.Size(96, 23)
        Me.btnOK.TabIndex = 78
        Me.btnOK.Text = "ذخیره"
        Me.btnOK.UseVisualStyleBackColor = False
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.btnCancel.Location = New System.Drawing.Point(584, 529)
        Me.btnCancel.MaskType = Component_Library.MaskButton.Type.OK
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnCancel.SchemeColor = Component_Library.MaskButton.Scheme.teal
        Me.btnCancel.Size = New System.Drawing.Size(96, 23)
        Me.btnCancel.TabIndex = 79
        Me.btnCancel.Text = "انصراف"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.lblSumKhales)
        Me.GroupBox2.Controls.Add(Me.lblMoj)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.lblSumArzesh)
        Me.GroupBox2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GroupBox2.Location = New System.Drawing.Point(8, 477)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(776, 37)
        Me.GroupBox2.TabIndex = 80
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "جمع"
        '
        'lblSumKhales
        '
        Me.lblSumKhales.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSumKhales.AutoSize = True
        Me.lblSumKhales.BackColor = System.Drawing.SystemColors.Control
        Me.lblSumKhales.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSumKhales.Location = New System.Drawing.Point(453, 15)
        Me.lblSumKhales.Name = "lblSumKhales"
        Me.lblSumKhales.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSumKhales.Size = New System.Drawing.Size(86, 13)
        Me.lblSumKhales.TabIndex = 38
        Me.lblSumKhales.Text = "مجموع ارزش کل:"
        '
        'lblMoj
        '
        Me.lblMoj.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblMoj.BackColor = System.Drawing.SystemColors.Control
        Me.lblMoj.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMoj.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblMoj.Location = New System.Drawing.Point(566, 16)
        Me.lblMoj.Name = "lblMoj"
        Me.lblMoj.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblMoj.Size = New System.Drawing.Size(100, 16)
        Me.lblMoj.TabIndex = 41
        Me.lblMoj.Text = "0"
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(669, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label2.Size = New System.Drawing.Size(60, 13)
        Me.Label2.TabIndex = 40
        Me.Label2.Text = "تعداد اقلام:"
        '
        'lblSumArzesh
        '
        Me.lblSumArzesh.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSumArzesh.BackColor = System.Drawing.SystemColors.Control
        Me.lblSumArzesh.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSumArzesh.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblSumArzesh.Location = New System.Drawing.Point(292, 14)
        Me.lblSumArzesh.Name = "lblSumArzesh"
        Me.lblSumArzesh.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSumArzesh.Size = New System.Drawing.Size(160, 16)
        Me.lblSumArzesh.TabIndex = 39
        Me.lblSumArzesh.Text = "0"
        '
        'cmdInsHdr
        '
        Me.cmdInsHdr.CommandText = "str_ReturnSanadNumberMojEnd"
        Me.cmdInsHdr.CommandType = System.Data.CommandType.StoredProcedure
        Me.cmdInsHdr.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing), New System.Data.SqlClient.SqlParameter("@S_Date", System.Data.SqlDbType.VarChar, 10), New System.Data.SqlClient.SqlParameter("@S_Markz", System.Data.SqlDbType.Int, 4), New System.Data.SqlClient.SqlParameter("@S_User", System.Data.SqlDbType.Int)})
        '
        'strCalcMojEnd
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(792, 585)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.StatusBar)
        Me.Controls.Add(Me.grd)
        Me.Controls.Add(Me.lblTitle)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "xFont", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Font = My.MySettings.Default.xFont
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(664, 472)
        Me.Name = "strCalcMojEnd"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        CType(Me.grd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBarPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBarPanel3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.stbFlag, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnOK As Component_Library.MaskButton
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents lblMoj As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblSumArzesh As System.Windows.Forms.Label
    Friend WithEvents lblSumKhales As System.Windows.Forms.Label
    Friend WithEvents colRadif As Component_Library.DataGridTextBoxColumnControl
    Friend WithEvents colAnbar As Component_Library.DataGridTextBoxColumnControl
    Friend WithEvents cmdInsHdr As System.Data.SqlClient.SqlCommand
    Friend WithEvents btnCancel As Component_Library.MaskButton
    Friend WithEvents lblTitle As Component_Library.CustomLabel
    Friend WithEvents StatusBar As System.Windows.Forms.StatusBar
    Friend WithEvents StatusBarPanel1 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents StatusBarPanel2 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents StatusBarPanel3 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents stbFlag As System.Windows.Forms.StatusBarPanel
    Friend WithEvents grd As Component_Library.DataGridControl
    Friend WithEvents DataGridTableStyleControl1 As Component_Library.DataGridTableStyleControl
    Friend WithEvents colCode As Component_Library.DataGridTextBoxColumnControl
    Friend WithEvents colName As Component_Library.DataGridTextBoxColumnControl
    Friend WithEvents colEndMoj As Component_Library.DataGridTextBoxColumnControl
    Friend WithEvents colEndArzesh As Component_Library.DataGridTextBoxColumnControl
    Friend WithEvents colArzeshKol As Component_Library.DataGridTextBoxColumnControl
End Class
