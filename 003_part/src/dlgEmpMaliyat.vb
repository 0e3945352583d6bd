' Adds or edits one row of the maliyat table (year, employment code, lower and upper amount,
' percentage) for an owning empHghParamt form. The owner's code field sets the mode: empty means
' insert, otherwise the row at the owner's current position is loaded for editing. On OK the
' inputs are checked, then the insert or update runs on the shared DBEMP connection and the owner
' refreshes before the dialog closes with OK. The employment code is resolved to its title by a
' lookup on leave or through a popup picker.
Imports Class_Library
Imports System.Data.SqlClient
Public Class dlgEmpMaliyat
    ''' <summary>
    ''' The owner is stored before InitializeComponent, because the Load handler reads it to pick
    ''' the mode and prefill fields.
    ''' </summary>
    Public Sub New(ByVal Form As empHghParamt)
        frmHghParamtr = Form
        InitializeComponent()
    End Sub
    Private Sub dlgEmpMaliat_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' When K_Float is nonzero, both amount boxes become numeric masks allowing that many
        ' fractional digits. Otherwise they keep their designer mask.
        If الماس.clsGeneralModule.KindVahed.K_Float <> 0 Then
            txtFromHgh.MaskType = Component_Library.MaskTextBox.Type.Numeric
            txtFromHgh.MaxFloatLength = الماس.clsGeneralModule.KindVahed.K_Float
            txtToHgh.MaskType = Component_Library.MaskTextBox.Type.Numeric
            txtToHgh.MaxFloatLength = الماس.clsGeneralModule.KindVahed.K_Float
        End If

        If frmHghParamtr.code <> "" Then
            Dim dr As DataRow
            ' The row comes from the table's DefaultView at the owner's cm.Position, so that
            ' position must index the same view order.
            dr = frmHghParamtr.dv.Table.DefaultView(frmHghParamtr.cm.Position).Row
            txtEsCode.Text = dr("ES_Code")
            txtEsCode_Leave(Nothing, Nothing)
            txtFromHgh.Text = dr("Mal_Hogh1")
            txtToHgh.Text = dr("Mal_Hogh2")
            ' Tags keep the original bounds, because EditRecord locates the row by them while the
            ' bounds themselves may change.
            txtFromHgh.Tag = txtFromHgh.Text
            txtToHgh.Tag = txtToHgh.Text
            txtDarsad.Text = dr("Mal_Darsad")
            txtYear.Value = dr("Mal_Year")
            ' The code is locked in edit mode because the update uses it to find the row rather
            ' than writing it.
            txtEsCode.Enabled = False
        Else
            ' New mode prefills code and year from the owner's current selection and looks up the
            ' code's title.
            txtEsCode.Text = frmHghParamtr.cmbCode.Text
            txtEsCode_Leave(Nothing, Nothing)
            txtYear.Value = frmHghParamtr.txtYear.Value
        End If

    End Sub
    Private WithEvents frmHghParamtr As empHghParamt
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' Each failing step exits early, leaving the dialog open with the user's input intact.
        If CheckInformation() = False Then Exit Sub
        If frmHghParamtr.code = "" Then
            If AddRecord() = False Then Exit Sub
        Else
            If EditRecord() = False Then Exit Sub
        End If
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub
    ''' <summary>
    ''' No return type is declared, so the result is a boxed Boolean that callers compare against
    ''' False.
    ''' </summary>
    Private Function CheckInformation()
        If txtYear.Text = "" Then
            MessageBox.ShowMessage(الماس.clsMessages.EnterX("سال "), Class_Library.MessageBox.MessageDlgType.Warning)
            txtYear.Focus()
            Return False
        End If
        If txtEsCode.Text = "" Then
            MessageBox.ShowMessage(الماس.clsMessages.EnterX("کد استخدام "), Class_Library.MessageBox.MessageDlgType.Warning)
            txtEsCode.Focus()
            Return False
        End If
        Return True
    End Function
    Private Function AddRecord()
        Dim cmd As SqlCommand
        Try
            ' The insert has no column list, so the parameter order must match the table's column
            ' order.
            cmd = New SqlCommand(" Insert Into maliyat Values (@Year,@EsCode,@FromHgh,@ToHgh,@Darsad)", الماس.clsGeneralModule.DBEMP)
            cmd.Parameters.AddWithValue("@Year", GetYear())
            cmd.Parameters.AddWithValue("@EsCode", txtEsCode.Text)
            cmd.Parameters.AddWithValue("@FromHgh", txtFromHgh.ValueOfMoney)
            cmd.Parameters.AddWithValue("@ToHgh", txtToHgh.ValueOfMoney)
            cmd.Parameters.AddWithValue("@Darsad", txtDarsad.ValueOfMoney)
            cmd.ExecuteNonQuery()
            frmHghParamtr.btnRefresh_Click()
            Return True
        Catch exp As SqlException
            Select Case exp.Number
                ' SQL Server error 2627 is a unique or primary key violation. Focus moves to the
                ' year.
                Case 2627
                    MessageBox.ShowMessage(".سال وارد شده، تکراری می باشد", Class_Library.MessageBox.MessageDlgType.Warning)
                    txtYear.Focus()
                Case Else
                    MessageBox.ShowMessage(exp.Number & ":" & exp.Message, Class_Library.MessageBox.MessageDlgType.Warning)
            End Select
            Return False
        End Try

    End Function
    Private Function EditRecord()
       
        Dim cmd As SqlCommand
        Try
            ' The WHERE clause uses the stored old bounds from the Tags together with year and
            ' code to find the original row.
            cmd = New SqlCommand("Update Maliyat set Mal_Hogh1 = @FromHgh , Mal_Hogh2 = @ToHgh , Mal_Darsad = @Darsad Where Mal_Year = @Year and Mal_Estkhdam = @EsCode and Mal_Hogh1 = @OldFromHgh and Mal_Hogh2 = @OldToHgh", الماس.clsGeneralModule.DBEMP)
            cmd.Parameters.AddWithValue("@FromHgh", Class_Library.Functions.Money2Float(txtFromHgh.Text))
            cmd.Parameters.AddWithValue("@ToHgh", Class_Library.Functions.Money2Float(txtToHgh.Text))
            cmd.Parameters.AddWithValue("@Darsad", txtDarsad.Text)
            cmd.Parameters.AddWithValue("@Year", GetYear())
            cmd.Parameters.AddWithValue("@EsCode", txtEsCode.Text)
            cmd.Parameters.AddWithValue("@OldFromHgh", Class_Library.Functions.Money2Float(txtFromHgh.Tag))
            cmd.Parameters.AddWithValue("@OldToHgh", Class_Library.Functions.Money2Float(txtToHgh.Tag))
            cmd.ExecuteNonQuery()
            frmHghParamtr.btnRefresh_Click()

            Return True

        Catch exp As SqlException
            Select Case exp.Number
                Case 2627

                    MessageBox.ShowMessage(".سال وارد شده، تکراری می باشد", Class_Library.MessageBox.MessageDlgType.Warning)
                    txtYear.Focus()
                Case Else
                    MessageBox.ShowMessage(exp.Number & ":" & exp.Message, Class_Library.MessageBox.MessageDlgType.Warning)
            End Select
            Return False
        End Try
    End Function
    Private WithEvents PopupMenuEs As dlgEmpMenuCode
    Private Sub txtEsCode_DropDown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtEsCode.DropDown

        ' The popup is kept in a WithEvents field so its Closed event reaches the handler below.
        PopupMenuEs = New dlgEmpMenuCode(dlgEmpMenuCode.BankName.Estekhdam, txtEsCode)

    End Sub
    Private Sub PopupMenuEs_Closed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PopupMenuEs.Closed
        ' An empty returnCode means nothing was picked, so the fields stay as they are. The popup
        ' is disposed either way.
        If (PopupMenuEs.returnCode <> "") Then
            txtEsCode.Text = PopupMenuEs.returnCode
            txtTitleEst.Text = PopupMenuEs.returnTitle
            txtEsCode_Leave(Nothing, Nothing)
        End If
        PopupMenuEs.Dispose()
    End Sub
    Private Sub txtEsCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtEsCode.Leave
        If txtEsCode.Text = "" Then
            txtTitleEst.Text = ""
            Exit Sub
        End If
        Dim cmd As New SqlCommand("SELECT ES_Code AS Code, ES_Name AS Title FROM Estekhdam WHERE ES_Code = @Code", الماس.clsGeneralModule.DBEMP)
        cmd.Parameters.AddWithValue("@Code", txtEsCode.Text)
        Dim dr As SqlDataReader
        dr = cmd.ExecuteReader

        Try
            txtTitleEst.Text = ""
            ' If no row matches, Read returns False and reading dr(1) throws. The empty Catch then
            ' leaves the title blank and the code text unchanged. On a match, the code is
            ' rewritten with the stored value.
            dr.Read()
            txtTitleEst.Text = dr(1)
            txtEsCode.Text = dr(0)

        Catch
        End Try
        dr.Close()
    End Sub
    Private Function GetYear()
        ' The year is the first four characters of the control value's string form, so that string
        ' must begin with the four-digit year.
        Return txtYear.Value.ToString.Substring(0, 4)
    End Function
   
End Class
