<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class strParamtrVorodi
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
        Me.grd = New Component_Library.DataGridControl
        Me.tStyle1 = New Component_Library.DataGridTableStyleControl
        Me.colCode = New Component_Library.DataGridRowSelectedColumnControl
        Me.colName = New Component_Library.DataGridRowSelectedColumnControl
        Me.tSyleMshtri = New Component_Library.DataGridTableStyleControl
        Me.colKhrid = New Component_Library.DataGridRowSelectedBoolColumn
        Me.colForosh = New Component_Library.DataGridRowSelectedBoolColumn
        Me.colPorsnt = New Component_Library.DataGridRowSelectedBoolColumn
        Me.tStyleVahed = New Component_Library.DataGridTableStyleControl
        Me.colMali = New Component_Library.DataGridRowSelectedColumnControl
        Me.txtSearch = New Component_Library.MaskTextBox
        Me.btnEdit = New Component_Library.MaskButton
        Me.btnDelete = New Component_Library.MaskButton
        Me.btnAdd = New Component_Library.MaskButton
        Me.lblSearch = New System.Windows.Forms.Label
        Me.lblTitle = New Component_Library.CustomLabel
        CType(Me.grd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grd
        '
        Me.grd.AlternatingBackColor = System.Drawing.Color.OldLace
        Me.grd.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.grd.BackColor = System.Drawing.Color.OldLace
        Me.grd.BackgroundColor = System.Drawing.Color.LightGray
        Me.grd.CaptionBackColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(14, Byte), Integer))
        Me.grd.CaptionForeColor = System.Drawing.Color.Honeydew
        Me.grd.ColumnResize = -1
        Me.grd.DataMember = ""
        Me.grd.FlatMode = True
        Me.grd.ForeColor = System.Drawing.Color.FromArgb(CType(CType(156, Byte), Integer), CType(CType(86, Byte), Integer), CType(CType(84, Byte), Integer))
        Me.grd.GridLineColor = System.Drawing.Color.Tan
        Me.grd.HeaderBackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.grd.HeaderForeColor = System.Drawing.Color.White
        Me.grd.Location = New System.Drawing.Point(4, 40)
        Me.grd.MoveWithEnter = False
        Me.grd.Name = "grd"
        Me.grd.ReadOnly = True
        Me.grd.RowHeaderWidth = 16
        Me.grd.SchemeColor = Component_Library.DataGridControl.Scheme.Scheme2
        Me.grd.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(173, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.grd.SelectionForeColor = System.Drawing.Color.BlanchedAlmond
        Me.grd.SetColumnSize = 0
        Me.grd.Size = New System.Drawing.Size(544, 251)
        Me.grd.TabIndex = 6
        Me.grd.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.tStyle1, Me.tSyleMshtri, Me.tStyleVahed})
        Me.grd.Tip = False
        '
        'tStyle1
        '
        Me.tStyle1.AlternatingBackColor = System.Drawing.Color.GhostWhite
        Me.tStyle1.BackColor = System.Drawing.Color.Honeydew
        Me.tStyle1.DataGrid = Me.grd
        Me.tStyle1.ForeColor = System.Drawing.Color.DarkGreen
        Me.tStyle1.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.colCode, Me.colName})
        Me.tStyle1.GridLineColor = System.Drawing.Color.Gainsboro
        Me.tStyle1.HeaderBackColor = System.Drawing.Color.Green
        Me.tStyle1.HeaderForeColor = System.Drawing.Color.WhiteSmoke
        Me.tStyle1.LinkColor = System.Drawing.Color.Teal
        Me.tStyle1.MappingName = "GOROHK"
        Me.tStyle1.RowHeaderWidth = 16
        Me.tStyle1.SchemeColor = Component_Library.DataGridTableStyleControl.Scheme.Scheme3
        Me.tStyle1.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(65, Byte), Integer))
        Me.tStyle1.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        '
        'colCode
        '
        Me.colCode.Format = ""
        Me.colCode.FormatInfo = Nothing
        Me.colCode.HeaderText = "کد"
        Me.colCode.MappingName = "Code"
        Me.colCode.NullText = ""
        Me.colCode.Width = 75
        '
        'colName
        '
        Me.colName.Format = ""
        Me.colName.FormatInfo = Nothing
        Me.colName.HeaderText = "عنوان"
        Me.colName.MappingName = "Name"
        Me.colName.NullText = ""
        Me.colName.Width = 120
        '
        'tSyleMshtri
        '
        Me.tSyleMshtri.AlternatingBackColor = System.Drawing.Color.GhostWhite
        Me.tSyleMshtri.BackColor = System.Drawing.Color.Honeydew
        Me.tSyleMshtri.DataGrid = Me.grd
        Me.tSyleMshtri.ForeColor = System.Drawing.Color.DarkGreen
        Me.tSyleMshtri.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.colCode, Me.colName, Me.colKhrid, Me.colForosh, Me.colPorsnt})
        Me.tSyleMshtri.GridLineColor = System.Drawing.Color.Gainsboro
        Me.tSyleMshtri.HeaderBackColor = System.Drawing.Color.Green
        Me.tSyleMshtri.HeaderForeColor = System.Drawing.Color.WhiteSmoke
        Me.tSyleMshtri.LinkColor = System.Drawing.Color.Teal
        Me.tSyleMshtri.RowHeaderWidth = 16
        Me.tSyleMshtri.SchemeColor = Component_Library.DataGridTableStyleControl.Scheme.Scheme3
        Me.tSyleMshtri.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(65, Byte), Integer))
        Me.tSyleMshtri.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        '
        'colKhrid
        '
        Me.colKhrid.HeaderText = "خرید"
        Me.colKhrid.MappingName = "GM_inKharid"
        Me.colKhrid.Width = 50
        '
        'colForosh
        '
        Me.colForosh.HeaderText = "فروش"
        Me.colForosh.MappingName = "GM_inForosh"
        Me.colForosh.Width = 50
        '
        'colPorsnt
        '
        Me.colPorsnt.HeaderText = "ویزیتور"
        Me.colPorsnt.MappingName = "GM_inPosnt"
        Me.colPorsnt.NullText = ""
        Me.colPorsnt.Width = 50
        '
        'tStyleVahed
        '
        Me.tStyleVahed.AlternatingBackColor = System.Drawing.Color.GhostWhite
        Me.tStyleVahed.BackColor = System.Drawing.Color.Honeydew
        Me.tStyleVahed.DataGrid = Me.grd
        Me.tStyleVahed.ForeColor = System.Drawing.Color.DarkGreen
        Me.tStyleVahed.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.colCode, Me.colName, Me.colMali})
        Me.tStyleVahed.GridLineColor = System.Drawing.Color.Gainsboro
        Me.tStyleVahed.HeaderBackColor = System.Drawing.Color.Green
        Me.tStyleVahed.HeaderForeColor = System.Drawing.Color.WhiteSmoke
        Me.tStyleVahed.LinkColor = System.Drawing.Color.Teal
        Me.tStyleVahed.MappingName = "vahed"
        Me.tStyleVahed.RowHeaderWidth = 16
        Me.tStyleVahed.SchemeColor = Component_Library.DataGridTableStyleControl.Scheme.Scheme3
        Me.tStyleVahed.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(65, Byte), Integer))
        Me.tStyleVahed.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        '
        'colMali
        '
        Me.colMali.Format = ""
        Me.colMali.FormatInfo = Nothing
        Me.colMali.HeaderText = "شناسه مالیاتی"
        Me.colMali.MappingName = "Mali"
        Me.colMali.NullText = ""
        Me.colMali.Width = 60
        '
        'txtSearch
        '
        Me.txtSearch.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSearch.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSearch.FlatComboStyle = Component_Library.MaskTextBox.styles.Flat
        Me.txtSearch.Location = New System.Drawing.Point(243, 298)
        Me.txtSearch.MaskType = Component_Library.MaskTextBox.Type.None
        Me.txtSearch.MaxFixLength = 0
        Me.txtSearch.MaxFloatLength = 0
        Me.txtSearch.MaxValue = Nothing
        Me.txtSearch.MinValue = Nothing
        Me.txtSearch.MoveWithEnter = False
        Me.txtSearch.Name = "txtSearch"
        Me.txtSearch.Size = New System.Drawing.Size(200, 21)
        Me.txtSearch.TabIndex = 8
        '
        'btnEdit
        '
        Me.btnEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEdit.AutoSize = True
        Me.btnEdit.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnEdit.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEdit.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.btnEdit.Location = New System.Drawing.Point(309, 329)
        Me.btnEdit.MaskType = Component_Library.MaskButton.Type.Edit
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnEdit.SchemeColor = Component_Library.MaskButton.Scheme.Scheme2
        Me.btnEdit.Size = New System.Drawing.Size(131, 24)
        Me.btnEdit.TabIndex = 10
        Me.btnEdit.Text = "ويرايش: Ctrl_Enter"
        Me.btnEdit.UseVisualStyleBackColor = False
        '
        'btnDelete
        '
        Me.btnDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDelete.AutoSize = True
        Me.btnDelete.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnDelete.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDelete.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.btnDelete.Location = New System.Drawing.Point(179, 329)
        Me.btnDelete.MaskType = Component_Library.MaskButton.Type.Delete
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnDelete.SchemeColor = Component_Library.MaskButton.Scheme.Scheme2
        Me.btnDelete.Size = New System.Drawing.Size(122, 24)
        Me.btnDelete.TabIndex = 11
        Me.btnDelete.Text = "حذف: Ctrl_Delete"
        Me.btnDelete.UseVisualStyleBackColor = False
        '
        'btnAdd
        '
        Me.btnAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAdd.AutoSize = True
        Me.btnAdd.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.btnAdd.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAdd.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.btnAdd.Location = New System.Drawing.Point(447, 329)
        Me.btnAdd.MaskType = Component_Library.MaskButton.Type.Add
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnAdd.SchemeColor = Component_Library.MaskButton.Scheme.Scheme2
        Me.btnAdd.Size = New System.Drawing.Size(100, 24)
        Me.btnAdd.TabIndex = 9
        Me.btnAdd.Text = "جدید: Insert"
        Me.btnAdd.UseVisualStyleBackColor = False
        '
        'lblSearch
        '
        Me.lblSearch.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSearch.AutoSize = True
        Me.lblSearch.BackColor = System.Drawing.Color.Transparent
        Me.lblSearch.ForeColor = System.Drawing.Color.Green
        Me.lblSearch.Location = New System.Drawing.Point(447, 301)
        Me.lblSearch.Name = "lblSearch"
        Me.lblSearch.Size = New System.Drawing.Size(65, 13)
        Me.lblSearch.TabIndex = 7
        Me.lblSearch.Text = "جستجو نام :"
        '
        'lblTitle
        '
        Me.lblTitle.Color1 = System.Drawing.Color.Transparent
        Me.lblTitle.Color2 = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.lblTitle.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "tFont", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.lblTitle.DataBindings.Add(New System.Windows.Forms.Binding("TextAlign", My.MySettings.Default, "tAlign", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.lblTitle.DataBindings.Add(New System.Windows.Forms.Binding("Size", My.MySettings.Default, "tSize", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.lblTitle.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblTitle.Effect = Component_Library.CustomLabel.Effect3D.Style6
        Me.lblTitle.Font = My.MySettings.Default.tFont
        Me.lblTitle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.lblTitle.LinearGradient = Component_Library.CustomLabel.LinearGradients.Vertical
        Me.lblTitle.Location = New System.Drawing.Point(0, 0)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblTitle.Shadow = System.Drawing.Color.DimGray
        Me.lblTitle.Size = My.MySettings.Default.tSize
        Me.lblTitle.TabIndex = 85
        Me.lblTitle.Text = "strParamtrVorodi"
        Me.lblTitle.TextAlign = My.MySettings.Default.tAlign
        '
        'strParamtrVorodi
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(553, 361)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.txtSearch)
        Me.Controls.Add(Me.btnEdit)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.lblSearch)
        Me.Controls.Add(Me.grd)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "xFont", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Font = My.MySettings.Default.xFont
        Me.KeyPreview = True
        Me.Name = "strParamtrVorodi"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text = "strParamtrVorodi"
        CType(Me.grd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents grd As Component_Library.DataGridControl
    Friend WithEvents tStyle1 As Component_Library.DataGridTableStyleControl
    Friend WithEvents tStyleVahed As Component_Library.DataGridTableStyleControl
    Friend WithEvents txtSearch As Component_Library.MaskTextBox
    Friend WithEvents btnEdit As Component_Library.MaskButton
    Friend WithEvents btnDelete As Component_Library.MaskButton
    Friend WithEvents btnAdd As Component_Library.MaskButton
    Friend WithEvents lblSearch As System.Windows.Forms.Label
    Friend WithEvents lblTitle As Component_Library.CustomLabel
    Friend WithEvents tSyleMshtri As Component_Library.DataGridTableStyleControl
    Friend WithEvents colPorsnt As Component_Library.DataGridRowSelectedBoolColumn
    Friend WithEvents colMali As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents colKhrid As Component_Library.DataGridRowSelectedBoolColumn
    Friend WithEvents colForosh As Component_Library.DataGridRowSelectedBoolColumn
    Friend WithEvents colCode As Component_Library.DataGridRowSelectedColumnControl
    Friend WithEvents colName As Component_Library.DataGridRowSelectedColumnControl
End Class
