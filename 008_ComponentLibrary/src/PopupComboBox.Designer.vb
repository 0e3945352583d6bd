Partial Public Class PopupComboBox
    Inherits System.Windows.Forms.UserControl

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        Timer.Enabled = False

        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents MaskTextBox1 As MaskTextBox
    Friend WithEvents btnMenu As System.Windows.Forms.Button

    Private components As System.ComponentModel.IContainer
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.MaskTextBox1 = New Component_Library.MaskTextBox
        Me.SuspendLayout()
        '
        'MaskTextBox1
        '
        Me.MaskTextBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.MaskTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MaskTextBox1.FlatComboStyle = Component_Library.MaskTextBox.styles.FlatBlue
        Me.MaskTextBox1.Location = New System.Drawing.Point(18, 0)
        Me.MaskTextBox1.Margin = New System.Windows.Forms.Padding(0)
        Me.MaskTextBox1.MaskType = Component_Library.MaskTextBox.Type.None
        Me.MaskTextBox1.MaxFixLength = 0
        Me.MaskTextBox1.MaxFloatLength = 0
        Me.MaskTextBox1.MoveWithEnter = False
        Me.MaskTextBox1.Name = "MaskTextBox1"
        Me.MaskTextBox1.Size = New System.Drawing.Size(86, 20)
        Me.MaskTextBox1.TabIndex = 0
        Me.Controls.Add(Me.MaskTextBox1)
        Me.Name = "PopupComboBox"
        Me.Size = New System.Drawing.Size(105, 22)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
