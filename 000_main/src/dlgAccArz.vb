Imports System.Data.SqlClient

''' <summary>
''' ورود مبلغ ارزی: نوع ارز، مبلغ ارزی و نرخ برابری (ارزش ریالی = مبلغ × نرخ).
''' </summary>
Public Class dlgAccArz
    Inherits System.Windows.Forms.Form

    Friend WithEvents lblArzType As System.Windows.Forms.Label
    Friend WithEvents lblArz As System.Windows.Forms.Label
    Friend WithEvents lblEqual As System.Windows.Forms.Label
    Friend WithEvents lblRial As System.Windows.Forms.Label
    Public WithEvents cmbArzType As Component_Library.CustomComboBox
    Public WithEvents txtArz As System.Windows.Forms.TextBox
    Public WithEvents txtEqual As System.Windows.Forms.TextBox
    Friend WithEvents txtRial As System.Windows.Forms.TextBox
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    ''' <summary>
    ''' Rows of the Arz table in A_Code order; Load adds combo items in the same order, so
    ''' cmbArzType.SelectedIndex also indexes this table.
    ''' </summary>
    Private dtArz As New DataTable
    ''' <summary>
    ''' Currency code handed to ArzType before the list is filled; Load applies it once the combo
    ''' has items.
    ''' </summary>
    Private mArzType As Object

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub InitializeComponent()
        Me.lblArzType = New System.Windows.Forms.Label
        Me.lblArz = New System.Windows.Forms.Label
        Me.lblEqual = New System.Windows.Forms.Label
        Me.lblRial = New System.Windows.Forms.Label
        Me.cmbArzType = New Component_Library.CustomComboBox
        Me.txtArz = New System.Windows.Forms.TextBox
        Me.txtEqual = New System.Windows.Forms.TextBox
        Me.txtRial = New System.Windows.Forms.TextBox
        Me.btnOK = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.SuspendLayout()
        Me.lblArzType.Location = New System.Drawing.Point(220, 16) : Me.lblArzType.Size = New System.Drawing.Size(90, 20) : Me.lblArzType.Text = "نوع ارز :"
        Me.lblArz.Location = New System.Drawing.Point(220, 48) : Me.lblArz.Size = New System.Drawing.Size(90, 20) : Me.lblArz.Text = "مبلغ ارزی :"
        Me.lblEqual.Location = New System.Drawing.Point(220, 80) : Me.lblEqual.Size = New System.Drawing.Size(90, 20) : Me.lblEqual.Text = "نرخ برابری :"
        Me.lblRial.Location = New System.Drawing.Point(220, 112) : Me.lblRial.Size = New System.Drawing.Size(90, 20) : Me.lblRial.Text = "ارزش ریالی :"
        Me.cmbArzType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbArzType.Location = New System.Drawing.Point(16, 13) : Me.cmbArzType.Size = New System.Drawing.Size(196, 21) : Me.cmbArzType.Name = "cmbArzType"
        Me.txtArz.Location = New System.Drawing.Point(16, 45) : Me.txtArz.Size = New System.Drawing.Size(196, 21) : Me.txtArz.Name = "txtArz"
        Me.txtEqual.Location = New System.Drawing.Point(16, 77) : Me.txtEqual.Size = New System.Drawing.Size(196, 21) : Me.txtEqual.Name = "txtEqual"
        Me.txtRial.Location = New System.Drawing.Point(16, 109) : Me.txtRial.Size = New System.Drawing.Size(196, 21) : Me.txtRial.Name = "txtRial" : Me.txtRial.ReadOnly = True
        Me.btnOK.Location = New System.Drawing.Point(220, 148) : Me.btnOK.Size = New System.Drawing.Size(90, 28) : Me.btnOK.Text = "تایید" : Me.btnOK.Name = "btnOK"
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(122, 148) : Me.btnCancel.Size = New System.Drawing.Size(90, 28) : Me.btnCancel.Text = "انصراف" : Me.btnCancel.Name = "btnCancel"
        Me.AcceptButton = Me.btnOK
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(326, 190)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblArzType, Me.lblArz, Me.lblEqual, Me.lblRial, Me.cmbArzType, Me.txtArz, Me.txtEqual, Me.txtRial, Me.btnOK, Me.btnCancel})
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "dlgAccArz"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "مبلغ ارزی"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    ''' <summary>
    ''' کد نوع ارز انتخاب شده در فهرست
    ''' </summary>
    Public Property ArzType() As Object
        Get
            ' Returns the tag of the selected item, which Load sets to that row's A_Code text.
            Return cmbArzType.IteamTag
        End Get
        Set(ByVal Value As Object)
            mArzType = Value
            ' Before Load the combo is empty, so the value is only kept in mArzType and applied in
            ' Load.
            If cmbArzType.Items.Count > 0 Then cmbArzType.SelectedIndex = cmbArzType.FindTag(Value)
        End Set
    End Property

    ''' <summary>
    ''' نماد ارز انتخاب شده
    ''' </summary>
    Public ReadOnly Property ArzSymbol() As Object
        Get
            If cmbArzType.SelectedIndex < 0 Then Return ""
            Dim r As DataRow = dtArz.Rows(cmbArzType.SelectedIndex)
            ' Uses A_Symbol when that column exists and is not null, otherwise falls back to
            ' A_Name.
            If dtArz.Columns.Contains("A_Symbol") AndAlso r("A_Symbol") IsNot DBNull.Value Then Return r("A_Symbol").ToString.Trim
            Return r("A_Name").ToString.Trim
        End Get
    End Property

    Private Sub dlgAccArz_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim da As New SqlDataAdapter("Select * From Arz Order By A_Code", DBBase)
        ' Cleared first so a second Load does not append duplicate rows and break the index match
        ' with the combo.
        dtArz.Clear()
        da.Fill(dtArz)
        cmbArzType.ClearItems()
        For Each r As DataRow In dtArz.Rows
            cmbArzType.AddItem(r("A_Name").ToString, r("A_Code").ToString)
        Next
        If mArzType IsNot Nothing Then cmbArzType.SelectedIndex = cmbArzType.FindTag(mArzType.ToString)
        ' With no stored or matching code the first currency is chosen; an empty Arz table leaves
        ' nothing selected, and OK then warns.
        If cmbArzType.SelectedIndex < 0 And cmbArzType.Items.Count > 0 Then cmbArzType.SelectedIndex = 0
        ' Fills the rial value for any amount and rate the caller set before showing the dialog.
        CalcRial()
    End Sub

    Private Sub cmbArzType_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbArzType.SelectedIndexChanged
        ' A new currency brings its stored rate unless a rate was typed.
        If cmbArzType.SelectedIndex >= 0 And txtEqual.Text = "" And dtArz.Columns.Contains("A_Equal") Then
            ' Copies the currency's A_Equal rate; once txtEqual holds text, later currency changes
            ' keep that rate.
            txtEqual.Text = dtArz.Rows(cmbArzType.SelectedIndex)("A_Equal").ToString
        End If
    End Sub

    Private Sub txt_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtArz.TextChanged, txtEqual.TextChanged
        CalcRial()
    End Sub

    Private Sub CalcRial()
        Dim a, q As Double
        ' Example: amount 12.5 and rate 42000 give 525000, rounded to a whole number and formatted
        ' by Int2Money; if either text fails to parse the field is cleared.
        If Double.TryParse(txtArz.Text, a) And Double.TryParse(txtEqual.Text, q) Then
            txtRial.Text = Class_Library.Functions.Int2Money(Math.Round(a * q))
        Else
            txtRial.Text = ""
        End If
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' d only receives the parse results; the dialog keeps no parsed value, the entries stay in
        ' the text boxes.
        Dim d As Double
        If cmbArzType.SelectedIndex < 0 Then
            Class_Library.MessageBox.ShowMessage(EnterX("نوع ارز"), Class_Library.MessageBox.MessageDlgType.Warning)
            Exit Sub
        End If
        If Not Double.TryParse(txtArz.Text, d) Then
            Class_Library.MessageBox.ShowMessage(NotValidX("مبلغ ارزی"), Class_Library.MessageBox.MessageDlgType.Warning)
            txtArz.Focus()
            Exit Sub
        End If
        If Not Double.TryParse(txtEqual.Text, d) Then
            Class_Library.MessageBox.ShowMessage(NotValidX("نرخ برابری"), Class_Library.MessageBox.MessageDlgType.Warning)
            txtEqual.Focus()
            Exit Sub
        End If
        ' Reached only when all three checks pass; setting DialogResult closes the modal dialog,
        ' while each failed check exits first and keeps it open.
        Me.DialogResult = DialogResult.OK
    End Sub

End Class
