Partial Class ButtonListBar
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents pnlImage1 As System.Windows.Forms.Panel
    Friend WithEvents lblText As System.Windows.Forms.Label
    Friend WithEvents pic As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents pnlButton As System.Windows.Forms.Panel
    Friend WithEvents pnlImage2 As System.Windows.Forms.Panel
    Friend WithEvents pnlImage0 As System.Windows.Forms.Panel

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ButtonListBar))
        Me.pnlImage2 = New System.Windows.Forms.Panel
        Me.pnlImage0 = New System.Windows.Forms.Panel
        Me.pnlImage1 = New System.Windows.Forms.Panel
        Me.pnlButton = New System.Windows.Forms.Panel
        Me.lblText = New System.Windows.Forms.Label
        Me.pic = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.pnlButton.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlImage2
        '
        Me.pnlImage2.BackgroundImage = CType(resources.GetObject("pnlImage2.BackgroundImage"), System.Drawing.Image)
        Me.pnlImage2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pnlImage2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.pnlImage2.Location = New System.Drawing.Point(88, 88)
        Me.pnlImage2.Name = "pnlImage2"
        Me.pnlImage2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.pnlImage2.Size = New System.Drawing.Size(24, 32)
        Me.pnlImage2.TabIndex = 20
        Me.pnlImage2.Visible = False
        '
        'pnlImage0
        '
        Me.pnlImage0.BackgroundImage = CType(resources.GetObject("pnlImage0.BackgroundImage"), System.Drawing.Image)
        Me.pnlImage0.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pnlImage0.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.pnlImage0.Location = New System.Drawing.Point(24, 88)
        Me.pnlImage0.Name = "pnlImage0"
        Me.pnlImage0.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.pnlImage0.Size = New System.Drawing.Size(24, 32)
        Me.pnlImage0.TabIndex = 19
        Me.pnlImage0.Visible = False
        '
        'pnlImage1
        '
        Me.pnlImage1.BackgroundImage = CType(resources.GetObject("pnlImage1.BackgroundImage"), System.Drawing.Image)
        Me.pnlImage1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pnlImage1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.pnlImage1.Location = New System.Drawing.Point(56, 88)
        Me.pnlImage1.Name = "pnlImage1"
        Me.pnlImage1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.pnlImage1.Size = New System.Drawing.Size(24, 32)
        Me.pnlImage1.TabIndex = 18
        Me.pnlImage1.Visible = False
        '
        'pnlButton
        '
        Me.pnlButton.BackgroundImage = CType(resources.GetObject("pnlButton.BackgroundImage"), System.Drawing.Image)
        Me.pnlButton.Controls.Add(Me.lblText)
        Me.pnlButton.Controls.Add(Me.pic)
        Me.pnlButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pnlButton.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlButton.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.pnlButton.Location = New System.Drawing.Point(0, 264)
        Me.pnlButton.Name = "pnlButton"
        Me.pnlButton.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.pnlButton.Size = New System.Drawing.Size(184, 32)
        Me.pnlButton.TabIndex = 22
        '
        'lblText
        '
        Me.lblText.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblText.BackColor = System.Drawing.Color.Transparent
        Me.lblText.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblText.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblText.Location = New System.Drawing.Point(8, 8)
        Me.lblText.Name = "lblText"
        Me.lblText.Size = New System.Drawing.Size(136, 16)
        Me.lblText.TabIndex = 1
        Me.lblText.Text = "lblButton"
        Me.lblText.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pic
        '
        Me.pic.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pic.Location = New System.Drawing.Point(150, 6)
        Me.pic.Name = "pic"
        Me.pic.Size = New System.Drawing.Size(23, 20)
        Me.pic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.pic.TabIndex = 0
        Me.pic.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.SystemColors.ControlDark
        Me.PictureBox2.BackgroundImage = CType(resources.GetObject("PictureBox2.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PictureBox2.Location = New System.Drawing.Point(0, 296)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(184, 24)
        Me.PictureBox2.TabIndex = 21
        Me.PictureBox2.TabStop = False
        '
        'ButtonListBar
        '
        Me.AutoScroll = True
        Me.Controls.Add(Me.pnlButton)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.pnlImage2)
        Me.Controls.Add(Me.pnlImage0)
        Me.Controls.Add(Me.pnlImage1)
        Me.Name = "ButtonListBar"
        Me.Size = New System.Drawing.Size(184, 320)
        Me.pnlButton.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
