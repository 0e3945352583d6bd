Imports System.Data.SqlClient
Imports الماس

''' <summary>
''' افزایش قیمت فروش کالاهای یک گروه به درصد. strKala کد گروه انتخاب شده را در lbl_code می گذارد؛
''' اگر خالی باشد همه کالاها تغییر می کنند.
''' </summary>
Public Class ChangePrice
    Inherits System.Windows.Forms.Form

    Friend WithEvents lbl_code As System.Windows.Forms.Label
    Friend WithEvents lblGrp As System.Windows.Forms.Label
    Friend WithEvents lblDarsad As System.Windows.Forms.Label
    Friend WithEvents txtDarsad As System.Windows.Forms.TextBox
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub InitializeComponent()
        Me.lbl_code = New System.Windows.Forms.Label
        Me.lblGrp = New System.Windows.Forms.Label
        Me.lblDarsad = New System.Windows.Forms.Label
        Me.txtDarsad = New System.Windows.Forms.TextBox
        Me.btnOK = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.SuspendLayout()
        Me.lblGrp.Location = New System.Drawing.Point(200, 15)
        Me.lblGrp.Size = New System.Drawing.Size(80, 20)
        Me.lblGrp.Text = "گروه کالا:"
        Me.lbl_code.Location = New System.Drawing.Point(100, 15)
        Me.lbl_code.Size = New System.Drawing.Size(90, 20)
        Me.lblDarsad.Location = New System.Drawing.Point(200, 45)
        Me.lblDarsad.Size = New System.Drawing.Size(80, 20)
        Me.lblDarsad.Text = "درصد افزایش:"
        Me.txtDarsad.Location = New System.Drawing.Point(100, 45)
        Me.txtDarsad.Size = New System.Drawing.Size(90, 20)
        Me.btnOK.Location = New System.Drawing.Point(160, 85)
        Me.btnOK.Size = New System.Drawing.Size(75, 23)
        Me.btnOK.Text = "تاييد"
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(75, 85)
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.Text = "انصراف"
        Me.AcceptButton = Me.btnOK
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(300, 120)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblGrp, Me.lbl_code, Me.lblDarsad, Me.txtDarsad, Me.btnOK, Me.btnCancel})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "افزایش قیمت کالا"
        Me.ResumeLayout(False)
    End Sub

    ''' <summary>
    ''' Scales K_ForoshM by (100 + percent) / 100; for example, a price of 2000 with 10 entered
    ''' becomes 2000 * 110 / 100 = 2200, and -10 gives 1800. Non-numeric input only shows a warning
    ''' and returns focus to txtDarsad, and nothing is written.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If Not IsNumeric(txtDarsad.Text) Then
            Class_Library.MessageBox.ShowMessage(clsMessages.EnterX("درصد افزایش"), Class_Library.MessageBox.MessageDlgType.Warning)
            txtDarsad.Focus()
            Exit Sub
        End If
        ' With an empty lbl_code the Where clause is left out, so @Goroh is still added below but
        ' the statement never uses it.
        Dim cmd As New SqlCommand("Update Kala Set K_ForoshM = K_ForoshM * (100 + @Darsad) / 100" & IIf(lbl_code.Text = "", "", " Where K_Goroh = @Goroh"), DBYear)
        cmd.Parameters.AddWithValue("@Darsad", CDbl(txtDarsad.Text))
        cmd.Parameters.AddWithValue("@Goroh", lbl_code.Text)
        cmd.ExecuteNonQuery()
        ' On a form shown with ShowDialog, this closes the dialog and returns OK to the caller;
        ' Cancel is handled by btnCancel's own DialogResult.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub
End Class
