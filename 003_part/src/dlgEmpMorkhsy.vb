' Adds or edits one row of a parameter table that belongs to the empParamtr form passed to the
' constructor. On load, a non-empty code on that form means edit mode, so the fields are filled
' from the grid's current row; otherwise the next code is proposed as the table's maximum plus
' one. OK validates, then inserts or updates using the same code test, and refills the owner's dt
' through its sda so the grid shows the change. The dialog closes only after a successful save.
Imports الماس

Public Class dlgEmpMorkhsy

#Region " Variable "
    ''' <summary>
    ''' Owning form, set by the constructor; it supplies the table and column names, the current
    ''' code, the grid, and the data table and adapter refreshed after each save.
    ''' </summary>
    Private WithEvents frmParamtr As empParamtr
#End Region

#Region " "
    Public Sub New(ByVal Form As empParamtr)
        Me.frmParamtr = Form
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub
#End Region

#Region " Form Event "
    Private Sub dlgEmpMorkhsy_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' With a nonzero K_Float, txtSghfSal becomes numeric with that many decimal places; with
        ' zero, the designer's mask stays.
        If KindVahed.K_Float <> 0 Then
            txtSghfSal.MaskType = Component_Library.MaskTextBox.Type.Numeric
            txtSghfSal.MaxFloatLength = KindVahed.K_Float
        End If
        If frmParamtr.code <> "" Then
            ' Grid columns 0 to 4 are read as code, name, the two Zrib values and SghfSal, so the
            ' grid's column order must match.
            txtCode.Text = frmParamtr.grd.CurrentItem(0)
            txtName.Text = frmParamtr.grd.CurrentItem(1)
            txtZribKsrKar.Text = frmParamtr.grd.CurrentItem(2).ToString
            txtZribJrime.Text = frmParamtr.grd.CurrentItem(3).ToString
            txtSghfSal.Text = frmParamtr.grd.CurrentItem(4).ToString
            ' The code is the key that EditRecord's Where clause uses, so it cannot be changed in
            ' edit mode.
            txtCode.Enabled = False
        Else
            Dim cmdMax As New SqlClient.SqlCommand("Select Max(" & frmParamtr.fldCode & ") From " & frmParamtr.tblName, DBEMP)
            Dim myReader As SqlClient.SqlDataReader = cmdMax.ExecuteReader
            Try
                ' On an empty table Max returns one NULL row, and adding 1 to DBNull throws, so
                ' the Catch sets 1. A maximum of 7 proposes 8.
                If myReader.Read = True Then
                    txtCode.Text = myReader(0) + 1
                Else
                    txtCode.Text = 1
                End If
            Catch ex As Exception
                txtCode.Text = 1
            Finally
                ' Closing the reader in Finally frees the connection for the later insert or
                ' update.
                myReader.Close()
            End Try
        End If
    End Sub
#End Region
   
#Region " Function "
    ''' <summary>
    ''' Only code and name are required; the first empty one gets the warning and the focus, while
    ''' the numeric boxes may stay empty.
    ''' </summary>
    Private Function CheckInformation() As Boolean
        If txtCode.Text = "" Then
            Class_Library.MessageBox.ShowMessage(clsMessages.EnterX("کد " & frmParamtr.grd.CaptionText), Class_Library.MessageBox.MessageDlgType.Warning)
            txtCode.Focus()
        ElseIf txtName.Text = "" Then
            Class_Library.MessageBox.ShowMessage(clsMessages.EnterX("عنوان " & frmParamtr.grd.CaptionText), Class_Library.MessageBox.MessageDlgType.Warning)
            txtName.Focus()
        Else
            Return True
        End If
        Return False
    End Function
#End Region

#Region " Button "
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' The dialog stays open whenever validation or the save fails.
        If CheckInformation() = False Then Exit Sub
        If frmParamtr.code = "" Then
            If AddRecord() = False Then Exit Sub
        Else
            If EditRecord() = False Then Exit Sub
        End If
        Me.Close()
    End Sub
#End Region

#Region " Record Functions "
    Private Function AddRecord() As Boolean
        Try
            Dim UC As String
            ' Values are positional, so the table's columns must be in this order. Empty numeric
            ' boxes become SQL null through ValueOf.
            UC = "Insert Into " & frmParamtr.tblName & " values ( @Code, @Name, " & ValueOf(txtZribKsrKar.Text) & ", " & ValueOf(txtZribJrime.Text) & ", " & txtSghfSal.ValueOfMoney & " )"
            Dim cmdInsert As New SqlClient.SqlCommand(UC, DBEMP)
            cmdInsert.Parameters.AddWithValue("@Code", txtCode.Text)
            cmdInsert.Parameters.AddWithValue("@Name", txtName.Text)
            cmdInsert.ExecuteNonQuery()
            frmParamtr.dt.Clear()
            frmParamtr.sda.Fill(frmParamtr.dt)
            Return True
        Catch SQLExp As SqlClient.SqlException
            ' 2627 is SQL Server's unique key violation; other SQL errors show their number and
            ' message, and non-SQL exceptions are not caught here.
            Select Case SQLExp.Number
                Case 2627
                    Class_Library.MessageBox.ShowMessage(".کد و یا نام تکراری می باشد", Class_Library.MessageBox.MessageDlgType.Warning)
                    txtCode.Focus()
                Case Else
                    Class_Library.MessageBox.ShowMessage(CStr(SQLExp.Number) & ":" & SQLExp.Message, Class_Library.MessageBox.MessageDlgType.Warning)
            End Select
            Return False
        End Try
    End Function

    Private Function EditRecord() As Boolean
        Try
            Dim UC As String
            UC = "Update " & frmParamtr.tblName & " Set " & frmParamtr.fldName & " = @Name, Mor_ZribKsrKar = " & ValueOf(txtZribKsrKar.Text) & _
                ", Mor_ZribJrime = " & ValueOf(txtZribJrime.Text) & ", Mor_SghfSal = " & txtSghfSal.ValueOfMoney & " Where " & frmParamtr.fldCode & " = @Code"
            Dim cmdUpdate As New SqlClient.SqlCommand(UC, DBEMP)
            cmdUpdate.Parameters.AddWithValue("@Name", txtName.Text)
            ' The key comes from frmParamtr.code, the row being edited, not from the text box.
            cmdUpdate.Parameters.AddWithValue("@Code", frmParamtr.code)
            cmdUpdate.ExecuteNonQuery()
            frmParamtr.dt.Clear()
            frmParamtr.sda.Fill(frmParamtr.dt)
            Return True
        Catch SQLExp As SqlClient.SqlException
            Select Case SQLExp.Number
                ' In edit mode only the name can collide, because the code is fixed.
                Case 2627
                    Class_Library.MessageBox.ShowMessage(".نام وارد شده، تکراری می باشد", Class_Library.MessageBox.MessageDlgType.Warning)
                    txtName.Focus()
                Case Else
                    Class_Library.MessageBox.ShowMessage(CStr(SQLExp.Number) & ":" & SQLExp.Message, Class_Library.MessageBox.MessageDlgType.Warning)
            End Select
            Return False
        End Try
    End Function
    Private Function ValueOf(ByVal txt As String) As String
        ' An empty box gives the literal null; any other text goes into the SQL as typed, so "2.5"
        ' stays 2.5.
        Return IIf(txt = "", "null", txt)
    End Function
#End Region
End Class
