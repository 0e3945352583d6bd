<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SelectTreeView
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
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
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents btnAddAll As System.Windows.Forms.Button
    Friend WithEvents btnRemove As System.Windows.Forms.Button
    Friend WithEvents btnClear As System.Windows.Forms.Button
    Friend WithEvents lstTarget As TreeViewControl
    Friend WithEvents lstSource As TreeViewControl
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.btnAdd = New System.Windows.Forms.Button
        Me.btnAddAll = New System.Windows.Forms.Button
        Me.btnRemove = New System.Windows.Forms.Button
        Me.btnClear = New System.Windows.Forms.Button
        Me.lstSource = New Component_Library.TreeViewControl
        Me.lstTarget = New Component_Library.TreeViewControl
        Me.SuspendLayout()
        '
        'btnAdd
        '
        Me.btnAdd.Enabled = False
        Me.btnAdd.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnAdd.Location = New System.Drawing.Point(128, 16)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnAdd.Size = New System.Drawing.Size(80, 24)
        Me.btnAdd.TabIndex = 1
        Me.btnAdd.Text = ">"
        '
        'btnAddAll
        '
        Me.btnAddAll.Enabled = False
        Me.btnAddAll.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnAddAll.Location = New System.Drawing.Point(128, 48)
        Me.btnAddAll.Name = "btnAddAll"
        Me.btnAddAll.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnAddAll.Size = New System.Drawing.Size(80, 24)
        Me.btnAddAll.TabIndex = 2
        Me.btnAddAll.Text = ">>"
        '
        'btnRemove
        '
        Me.btnRemove.Enabled = False
        Me.btnRemove.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnRemove.Location = New System.Drawing.Point(128, 80)
        Me.btnRemove.Name = "btnRemove"
        Me.btnRemove.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnRemove.Size = New System.Drawing.Size(80, 24)
        Me.btnRemove.TabIndex = 3
        Me.btnRemove.Text = "<"
        '
        'btnClear
        '
        Me.btnClear.Enabled = False
        Me.btnClear.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnClear.Location = New System.Drawing.Point(128, 112)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnClear.Size = New System.Drawing.Size(80, 24)
        Me.btnClear.TabIndex = 4
        Me.btnClear.Text = "<<"
        '
        'lstSource
        '
        Me.lstSource.Dock = System.Windows.Forms.DockStyle.Right
        Me.lstSource.ImageIndex = -1
        Me.lstSource.Location = New System.Drawing.Point(216, 0)
        Me.lstSource.Mirrored = True
        Me.lstSource.Name = "lstSource"
        Me.lstSource.SelectedImageIndex = -1
        Me.lstSource.Size = New System.Drawing.Size(120, 152)
        Me.lstSource.TabIndex = 0
        '
        'lstTarget
        '
        Me.lstTarget.Dock = System.Windows.Forms.DockStyle.Left
        Me.lstTarget.ImageIndex = -1
        Me.lstTarget.Location = New System.Drawing.Point(0, 0)
        Me.lstTarget.Mirrored = True
        Me.lstTarget.Name = "lstTarget"
        Me.lstTarget.SelectedImageIndex = -1
        Me.lstTarget.Size = New System.Drawing.Size(120, 152)
        Me.lstTarget.TabIndex = 6
        '
        'SelectTreeView
        '
        Me.Controls.Add(Me.btnClear)
        Me.Controls.Add(Me.btnRemove)
        Me.Controls.Add(Me.btnAddAll)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.lstSource)
        Me.Controls.Add(Me.lstTarget)
        Me.Name = "SelectTreeView"
        Me.Size = New System.Drawing.Size(336, 152)
        Me.ResumeLayout(False)

    End Sub

End Class
