<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class misDay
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
        Me.grpTitle = New System.Windows.Forms.GroupBox
        Me.txtDateFrom = New Component_Library.PopupComboBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtDateTo = New Component_Library.PopupComboBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.grdCbtPrsn = New Component_Library.DataGridControl
        Me.DataGridTableStyleControl1 = New Component_Library.DataGridTableStyleControl
        Me.colRadif = New Component_Library.DataGridRowSelectedColumnControl
        Me.colNo = New Component_Library.DataGridRowSelectedColumnControl
        Me.colName = New Component_Library.DataGridRowSelectedColumnControl
        Me.colNumPeriod = New Component_Library.DataGridRowSelectedColumnControl
        Me.colFromNo = New Component_Library.DataGridRowSelectedColumnControl
        Me.colToNo = New Component_Library.DataGridRowSelectedColumnControl
        Me.colBed = New Component_Library.DataGridRowSelectedColumnControl
        Me.colBes = New Component_Library.DataGridRowSelectedColumnControl
        Me.colMande = New Component_Library.DataGridRowSelectedColumnControl
        Me.colIsBed = New Component_Library.DataGridRowSelectedColumnControl
        Me.StatusBar = New System.Windows.Forms.StatusBar
        Me.StatusBarPanel1 = New System.Windows.Forms.StatusBarPanel
        Me.StatusBarPanel2 = New System.Windows.Forms.StatusBarPanel
        Me.StatusBarPanel3 = New System.Windows.Forms.StatusBarPanel
        Me.stbFlag = New System.Windows.Forms.StatusBarPanel
        Me.btnOK = New Component_Library.MaskButton
        Me.DataGridTextBoxColumnControl7 = New Component_Library.DataGridTextBoxColumnControl
        Me.lblTitle = New Component_Library.CustomLabel
        Me.pnlHsb = New System.Windows.Forms.GroupBox
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label7 = New System.Windows.Forms.Label
        Me.lblBed = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.lblBes = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.txtMande = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.grpTitle.SuspendLayout()
        CType(Me.grdCbtPrsn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBarPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBarPanel3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.stbFlag, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlHsb.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpTitle
        '
        Me.grpTitle.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpTitle.Controls.Add(Me.txtDateFrom)
        Me.grpTitle.Controls.Add(Me.Label4)
        Me.grpTitle.Controls.Add(Me.txtDateTo)
        Me.grpTitle.Controls.Add(Me.Label5)
        Me.grpTitle.ForeColor = System.Drawing.Color.Black
        Me.grpTitle.Location = New System.Drawing.Point(8, 37)
        Me.grpTitle.Name = "grpTitle"
        Me.grpTitle.Size = New System.Drawing.Size(711, 54)
        Me.grpTitle.TabIndex = 1
        Me.grpTitle.TabStop = False
        '
        'txtDateFrom
        '
        Me.txtDateFrom.AutoSize = True
        Me.txtDateFrom.FlatComboStyle = Component_Library.PopupComboBox.styles.Office2003
        Me.txtDateFrom.Location = New System.Drawing.Point(153, 21)
        Me.txtDateFrom.MaskType = Component_Library.MaskTextBox.Type.LongDate
        Me.txtDateFrom.MaxLength = 6
        Me.txtDateFrom.MoveWithEnter = False
        Me.txtDateFrom.Name = "txtDateFrom"
        Me.txtDateFrom.ReadOnly = False
        Me.txtDateFrom.Size = New System.Drawing.Size(100, 23)
        Me.txtDateFrom.TabIndex = 0
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(254, 26)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(42, 13)
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "از تاریخ:"
        '
        'txtDateTo
        '
        Me.txtDateTo.AutoSize = True
        Me.txtDateTo.FlatComboStyle = Component_Library.PopupComboBox.styles.Office2003
        Me.txtDateTo.Location = New System.Drawing.Point(19, 20)
        Me.txtDateTo.MaskType = Component_Library.MaskTextBox.Type.LongDate
        Me.txtDateTo.MaxLength = 6
        Me.txtDateTo.MoveWithEnter = False
        Me.txtDateTo.Name = "txtDateTo"
        Me.txtDateTo.ReadOnly = False
        Me.txtDateTo.Size = New System.Drawing.Size(100, 23)
        Me.txtDateTo.TabIndex = 1
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(122, 26)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(20, 13)
        Me.Label5.TabIndex = 15
        Me.Label5.Text = "تا :"
        '
        'grdCbtPrsn
        '
        Me.grdCbtPrsn.AlternatingBackColor = System.Drawing.Color.OldLace
        Me.grdCbtPrsn.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdCbtPrsn.BackColor = System.Drawing.Color.LemonChiffon
        Me.grdCbtPrsn.BackgroundColor = System.Drawing.Color.LightGray
        Me.grdCbtPrsn.CaptionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(1, Byte), Integer))
        Me.grdCbtPrsn.CaptionForeColor = System.Drawing.Color.OldLace
        Me.grdCbtPrsn.CaptionText = "ردیف های حساب (F2)"
        Me.grdCbtPrsn.ColumnResize = -1
        Me.grdCbtPrsn.DataMember = ""
        Me.grdCbtPrsn.FlatMode = True
        Me.grdCbtPrsn.ForeColor = System.Drawing.Color.SaddleBrown
        Me.grdCbtPrsn.GridLineColor = System.Drawing.Color.Khaki
        Me.grdCbtPrsn.HeaderBackColor = System.Drawing.Color.Sienna
        Me.grdCbtPrsn.HeaderForeColor = System.Drawing.Color.PapayaWhip
        Me.grdCbtPrsn.LinkColor = System.Drawing.Color.Teal
        Me.grdCbtPrsn.Location = New System.Drawing.Point(8, 99)
        Me.grdCbtPrsn.MoveWithEnter = True
        Me.grdCbtPrsn.Name = "grdCbtPrsn"
        Me.grdCbtPrsn.RowHeaderWidth = 16
        Me.grdCbtPrsn.SchemeColor = Component_Library.DataGridControl.Scheme.Office2003
        Me.grdCbtPrsn.SelectionBackColor = System.Drawing.Color.Orange
        Me.grdCbtPrsn.SelectionForeColor = System.Drawing.Color.BlanchedAlmond
        Me.grdCbtPrsn.SetColumnSize = 0
        Me.grdCbtPrsn.Size = New System.Drawing.Size(712, 288)
        Me.grdCbtPrsn.TabIndex = 2
        Me.grdCbtPrsn.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyleControl1})
        Me.grdCbtPrsn.Tip = False
        '
        'DataGridTableStyleControl1
        '
        Me.DataGridTableStyleControl1.AllowSorting = False
        Me.DataGridTableStyleControl1.AlternatingBackColor = System.Drawing.Color.OldLace
        Me.DataGridTableStyleControl1.BackColor = System.Drawing.Color.LemonChiffon
        Me.DataGridTableStyleControl1.DataGrid = Me.grdCbtPrsn
        Me.DataGridTableStyleControl1.ForeColor = System.Drawing.Color.SaddleBrown
        Me.DataGridTableStyleControl1.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.colRadif, Me.colNo, Me.colName, Me.colNumPeriod, Me.colFromNo, Me.colToNo, Me.colBed, Me.colBes, Me.colMande, Me.colIsBed})
        Me.DataGridTableStyleControl1.GridLineColor = System.Drawing.Color.Khaki
        Me.DataGridTableStyleControl1.HeaderBackColor = System.Drawing.Color.Sienna
        Me.DataGridTableStyleControl1.HeaderForeColor = System.Drawing.Color.PapayaWhip
        Me.DataGridTableStyleControl1.LinkColor = System.Drawing.Color.Teal
        Me.DataGridTableStyleControl1.RowHeaderWidth = 16
        Me.DataGridTableStyleControl1.SchemeColor = Component_Library.DataGridTableStyleControl.Scheme.Office2003
        Me.DataGridTableStyleControl1.SelectionBackColor = System.Drawing.Color.Orange
        Me.DataGridTableStyleControl1.SelectionForeColor = System.Drawing.Color.BlanchedAlmond
        '
        'colRadif
        '
        Me.colRadif.Format = ""
        Me.colRadif.FormatInfo = Nothing
        Me.colRadif.HeaderText = "ردیف"
        Me.colRadif.MappingName = "Radif"
        Me.colRadif.NullText = ""
        Me.colRadif.ReadOnly = True
        Me.colRadif.Width = 30
        '
        'colNo
        '
        Me.colNo.Format = ""
        Me.colNo.FormatInfo = Nothing
        Me.colNo.HeaderText = "کد حساب"
        Me.colNo.MappingName = "No"
        Me.colNo.NullText = ""
        Me.colNo.ReadOnly = True
        Me.colNo.Width = 50
        '
        'colName
        '
        Me.colName.Format = ""
        Me.colName.FormatInfo = Nothing
        Me.colName.HeaderText = "نام حساب"
        Me.colName.MappingName = "NameHsb"
        Me.colName.NullText = ""
        Me.colName.ReadOnly = True
        Me.colName.Width = 170
        '
        'colNumPeriod
        '
        Me.colNumPeriod.Format = ""
        Me.colNumPeriod.FormatInfo = Nothing
        Me.colNumPeriod.HeaderText = "تعداد گردش"
        Me.colNumPeriod.MappingName = "NumPeriod"
        Me.colNumPeriod.NullText = ""
        Me.colNumPeriod.Width = 65
        '
        'colFromNo
        '
        Me.colFromNo.Format = ""
        Me.colFromNo.FormatInfo = Nothing
        Me.colFromNo.HeaderText = "از شماره"
        Me.colFromNo.MappingName = "FromNo"
        Me.colFromNo.NullText = ""
        Me.colFromNo.Width = 50
        '
        'colToNo
        '
        Me.colToNo.Format = ""
        Me.colToNo.FormatInfo = Nothing
        Me.colToNo.HeaderText = "تا شماره"
        Me.colToNo.MappingName = "ToNo"
        Me.colToNo.NullText = ""
        Me.colToNo.Width = 50
        '
        'colBed
        '
        Me.colBed.Format = "###,###.###"
        Me.colBed.FormatInfo = Nothing
        Me.colBed.HeaderText = "گردش بدهکار"
        Me.colBed.MappingName = "Bed"
        Me.colBed.NullText = ""
        Me.colBed.ReadOnly = True
        Me.colBed.Width = 90
        '
        'colBes
        '
        Me.colBes.Format = "###,###.###"
        Me.colBes.FormatInfo = Nothing
        Me.colBes.HeaderText = "گردش بستانکار"
        Me.colBes.MappingName = "Bes"
        Me.colBes.NullText = ""
        Me.colBes.ReadOnly = True
        Me.colBes.Width = 90
        '
        'colMande
        '
        Me.colMande.Format = "###,###.###"
        Me.colMande.FormatInfo = Nothing
        Me.colMande.HeaderText = "مانده"
        Me.colMande.MappingName = "Mande"
        Me.colMande.NullText = ""
        Me.colMande.ReadOnly = True
        Me.colMande.Width = 75
        '
        'colIsBed
        '
        Me.colIsBed.Format = ""
        Me.colIsBed.FormatInfo = Nothing
        Me.colIsBed.HeaderText = "تش"
        Me.colIsBed.MappingName = "IsBed"
        Me.colIsBed.NullText = ""
        Me.colIsBed.ReadOnly = True
        Me.colIsBed.Width = 30
        '
        'StatusBar
        '
        Me.StatusBar.Location = New System.Drawing.Point(0, 470)
        Me.StatusBar.Name = "StatusBar"
        Me.StatusBar.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.StatusBarPanel1, Me.StatusBarPanel2, Me.StatusBarPanel3, Me.stbFlag})
        Me.StatusBar.ShowPanels = True
        Me.StatusBar.Size = New System.Drawing.Size(727, 22)
        Me.StatusBar.TabIndex = 5
        '
        'StatusBarPanel1
        '
        Me.StatusBarPanel1.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Spring
        Me.StatusBarPanel1.Name = "StatusBarPanel1"
        Me.StatusBarPanel1.Width = 260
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
        Me.btnOK.BackColor = System.Drawing.Color.Moccasin
        Me.btnOK.ForeColor = System.Drawing.Color.SaddleBrown
        Me.btnOK.Location = New System.Drawing.Point(581, 439)
        Me.btnOK.MaskType = Component_Library.MaskButton.Type.OK
        Me.btnOK.Name = "btnOK"
        Me.btnOK.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnOK.SchemeColor = Component_Library.MaskButton.Scheme.Office2003
        Me.btnOK.Size = New System.Drawing.Size(136, 25)
        Me.btnOK.TabIndex = 3
        Me.btnOK.Text = "نمایش اطلاعات"
        Me.btnOK.UseVisualStyleBackColor = False
        '
        'DataGridTextBoxColumnControl7
        '
        Me.DataGridTextBoxColumnControl7.CellType = Component_Library.DataGridTextBoxColumnControl.txtType.ComponentLib
        Me.DataGridTextBoxColumnControl7.DefaultValue = ""
        Me.DataGridTextBoxColumnControl7.Format = ""
        Me.DataGridTextBoxColumnControl7.FormatInfo = Nothing
        Me.DataGridTextBoxColumnControl7.MaskType = Component_Library.DataGridTextBoxColumnControl.Type.TextBox
        Me.DataGridTextBoxColumnControl7.MaxFixLength = 0
        Me.DataGridTextBoxColumnControl7.MaxFloatLength = 0
        Me.DataGridTextBoxColumnControl7.MaxLength = 32767
        Me.DataGridTextBoxColumnControl7.txt = ""
        Me.DataGridTextBoxColumnControl7.Width = 75
        '
        'lblTitle
        '
        Me.lblTitle.Color1 = System.Drawing.Color.Transparent
        Me.lblTitle.Color2 = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblTitle.DataBindings.Add(New System.Windows.Forms.Binding("Size", My.MySettings.Default, "tSize", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.lblTitle.DataBindings.Add(New System.Windows.Forms.Binding("TextAlign", My.MySettings.Default, "tAlign", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.lblTitle.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "tFont", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.lblTitle.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblTitle.Effect = Component_Library.CustomLabel.Effect3D.Shadow3D
        Me.lblTitle.Font = My.MySettings.Default.tFont
        Me.lblTitle.ForeColor = System.Drawing.Color.FloralWhite
        Me.lblTitle.LinearGradient = Component_Library.CustomLabel.LinearGradients.Vertical
        Me.lblTitle.Location = New System.Drawing.Point(0, 0)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblTitle.Shadow = System.Drawing.Color.SaddleBrown
        Me.lblTitle.Size = My.MySettings.Default.tSize
        Me.lblTitle.TabIndex = 0
        Me.lblTitle.Text = "گزارش عملکرد روزانه"
        Me.lblTitle.TextAlign = My.MySettings.Default.tAlign
        '
        'pnlHsb
        '
        Me.pnlHsb.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlHsb.Controls.Add(Me.TableLayoutPanel1)
        Me.pnlHsb.Location = New System.Drawing.Point(7, 387)
        Me.pnlHsb.Name = "pnlHsb"
        Me.pnlHsb.Size = New System.Drawing.Size(711, 49)
        Me.pnlHsb.TabIndex = 7
        Me.pnlHsb.TabStop = False
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel1.Controls.Add(Me.Panel1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel2, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel3, 2, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(3, 17)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(705, 29)
        Me.TableLayoutPanel1.TabIndex = 8
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.lblBed)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(470, 0)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(235, 29)
        Me.Panel1.TabIndex = 0
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(118, 7)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(72, 13)
        Me.Label7.TabIndex = 79
        Me.Label7.Text = "گردش بدهکار:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblBed
        '
        Me.lblBed.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblBed.BackColor = System.Drawing.Color.FloralWhite
        Me.lblBed.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblBed.ForeColor = System.Drawing.Color.Maroon
        Me.lblBed.Location = New System.Drawing.Point(2, 3)
        Me.lblBed.Name = "lblBed"
        Me.lblBed.Size = New System.Drawing.Size(112, 19)
        Me.lblBed.TabIndex = 76
        Me.lblBed.Text = "0"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.lblBes)
        Me.Panel2.Controls.Add(Me.Label8)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(235, 0)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(235, 29)
        Me.Panel2.TabIndex = 1
        '
        'lblBes
        '
        Me.lblBes.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblBes.BackColor = System.Drawing.Color.FloralWhite
        Me.lblBes.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblBes.ForeColor = System.Drawing.Color.Maroon
        Me.lblBes.Location = New System.Drawing.Point(3, 3)
        Me.lblBes.Name = "lblBes"
        Me.lblBes.Size = New System.Drawing.Size(112, 19)
        Me.lblBes.TabIndex = 75
        Me.lblBes.Text = "."
        '
        'Label8
        '
        Me.Label8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(118, 7)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(80, 13)
        Me.Label8.TabIndex = 78
        Me.Label8.Text = "گردش بستانکار:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.txtMande)
        Me.Panel3.Controls.Add(Me.Label9)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(235, 29)
        Me.Panel3.TabIndex = 2
        '
        'txtMande
        '
        Me.txtMande.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMande.BackColor = System.Drawing.Color.FloralWhite
        Me.txtMande.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtMande.ForeColor = System.Drawing.Color.Maroon
        Me.txtMande.Location = New System.Drawing.Point(4, 3)
        Me.txtMande.Name = "txtMande"
        Me.txtMande.Size = New System.Drawing.Size(109, 19)
        Me.txtMande.TabIndex = 74
        Me.txtMande.Text = "0"
        '
        'Label9
        '
        Me.Label9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(117, 7)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(68, 13)
        Me.Label9.TabIndex = 77
        Me.Label9.Text = "مانده حساب:"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'misDay
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoSize = True
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(727, 492)
        Me.Controls.Add(Me.pnlHsb)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.StatusBar)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.grdCbtPrsn)
        Me.Controls.Add(Me.grpTitle)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "xFont", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Font = My.MySettings.Default.xFont
        Me.ForeColor = System.Drawing.Color.Maroon
        Me.KeyPreview = True
        Me.Location = New System.Drawing.Point(426, 408)
        Me.Name = "misDay"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowInTaskbar = False
        Me.Text = "گزارش عملکرد روزانه"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.grpTitle.ResumeLayout(False)
        Me.grpTitle.PerformLayout()
        CType(Me.grdCbtPrsn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBarPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBarPanel3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.stbFlag, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlHsb.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents StatusBar As System.Windows.Forms.StatusBar
    Friend WithEvents StatusBarPanel1 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents StatusBarPanel2 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents StatusBarPanel3 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents stbFlag As System.Windows.Forms.StatusBarPanel
    Friend WithEvents btnOK As Component_Library.MaskButton
    Friend WithEvents grdCbtPrsn As Component_Library.DataGridControl
    Friend WithEvents DataGridTableStyleControl1 As Component_Library.DataGridTableStyleControl
    Friend WithEvents grpTitle As System.Windows.Forms.GroupBox
    Friend WithEvents DataGridTextBoxColumnControl7 As Component_Library.DataGridTextBoxColumnControl
    Friend WithEvents txtDateFrom As Component_Library.PopupComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtDateTo As Component_Library.PopupComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents colRadif As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents colNo As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents colName As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents colBed As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents colBes As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents colMande As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents colIsBed As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents colNumPeriod As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents colFromNo As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents colToNo As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents pnlHsb As System.Windows.Forms.GroupBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents lblBed As System.Windows.Forms.Label
    Friend WithEvents lblBes As System.Windows.Forms.Label
    Friend WithEvents txtMande As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents lblTitle As Component_Library.CustomLabel
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel

End Class
