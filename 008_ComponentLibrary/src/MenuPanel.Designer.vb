Partial Public Class MenuPanel
    Inherits System.Windows.Forms.Panel

#Region " Windows Generated Item "

    'Form overrides dispose to clean up the component list.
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
    Friend WithEvents CloseButton As System.Windows.Forms.Button
    Friend WithEvents PanelTitle As System.Windows.Forms.Label

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.PanelTitle = New System.Windows.Forms.Label
        Me.CloseButton = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'PanelTitle
        '
        Me.PanelTitle.AccessibleRole = System.Windows.Forms.AccessibleRole.TitleBar
        Me.PanelTitle.BackColor = System.Drawing.SystemColors.Control
        Me.PanelTitle.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PanelTitle.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelTitle.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PanelTitle.Name = "PanelTitle"
        Me.PanelTitle.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.PanelTitle.Size = New System.Drawing.Size(296, 16)
        Me.PanelTitle.TabIndex = 3
        Me.PanelTitle.Text = "Panel Information"
        Me.PanelTitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CloseButton
        '
        Me.CloseButton.BackColor = System.Drawing.SystemColors.Control
        Me.CloseButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CloseButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.CloseButton.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CloseButton.Name = "CloseButton"
        Me.CloseButton.Size = New System.Drawing.Size(16, 16)
        Me.CloseButton.TabIndex = 5
        Me.CloseButton.Text = "X"
        '
        'MenuPanel
        '
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.CloseButton, Me.PanelTitle})
        Me.Name = "MenuPanel"
        Me.Size = New System.Drawing.Size(296, 184)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
