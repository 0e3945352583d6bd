' Adds or edits one row of a parameter table that belongs to the empParamtr form passed to the
' constructor. An empty code on that form means add mode, where the next code is proposed from the
' table's current maximum. Otherwise the boxes are filled from the grid's current row and the code
' box is locked. On OK the inputs are checked, an insert or update runs on DBEMP, and the form's
' data table is refilled. The dialog closes only when that save succeeds.
Imports System.Data.SqlClient
Imports Class_Library
Imports الماس

Public Class dlgEmpMamoriat
    Dim WithEvents frmParamtr As empParamtr

    ''' <summary>
    ''' The owner form is stored here because loading, checking and both save paths read its table,
    ''' field names, grid and code.
    ''' </summary>
    Public Sub New(ByVal Form As empParamtr)

        ' This call is required by the Windows Form Designer.
        frmParamtr = Form
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Private Sub dlgEmpMamoriat_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' A nonzero K_Float switches the amount box to a money mask with that many decimal places.
        If KindVahed.K_Float <> 0 Then
            txtMab.MaskType = Component_Library.MaskTextBox.Type.MoneyNumeric
            txtMab.MaxFloatLength = KindVahed.K_Float
        End If
        If frmParamtr.code <> "" Then
            txtCode.Text = CType(frmParamtr.grd.CurrentItem(0), String)
            txtName.Text = CType(frmParamtr.grd.CurrentItem(1), String)
            txtMab.Text = frmParamtr.grd.CurrentItem(2).ToString()
            ' Grid columns 0 to 4 are read as code, name, amount and two flags, and the flag text
            ' must convert to Boolean.
            chkBimeh.Checked = CType(frmParamtr.grd.CurrentItem(3).ToString(), Boolean)
            chkMaliat.Checked = CType(frmParamtr.grd.CurrentItem(4).ToString(), Boolean)
            txtCode.Enabled = False
        Else
            Dim sqlComm As New SqlCommand("Select Max(" & frmParamtr.fldCode & ") From " & frmParamtr.tblName, DBEMP)
            Dim rd As SqlDataReader = sqlComm.ExecuteReader
            Try
                If rd.Read Then
                    ' For example, a maximum of 7 proposes 8; any exception while reading falls
                    ' back to 1.
                    txtCode.Text = rd(0) + 1
                Else
                    txtCode.Text = 1
                End If
            Catch ex As Exception
                txtCode.Text = 1
            Finally
                ' Closing the reader in every path leaves the shared connection free for later
                ' commands.
                rd.Close()
            End Try
        End If
    End Sub

#Region "Check Information"
    ''' <summary>
    ''' The message names the grid caption, and the first empty box gets focus.
    ''' </summary>
    Private Function CheckInformation() As Boolean
        If txtCode.Text = "" Then
            MessageBox.ShowMessage(clsMessages.EnterX("کد " & frmParamtr.grd.CaptionText))
            txtCode.Focus()
        ElseIf txtName.Text = "" Then
            MessageBox.ShowMessage(clsMessages.EnterX("عنوان " & frmParamtr.grd.CaptionText))
            txtName.Focus()
        Else
            Return True
        End If
        Return False
    End Function
#End Region

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If Not CheckInformation() Then Exit Sub
        If frmParamtr.code = "" Then
            If Not AddRecord() Then Exit Sub
        Else
            If Not EditRecord() Then Exit Sub
        End If
        Me.Close()
    End Sub

#Region "Add Record"
    Private Function AddRecord() As Boolean
        Try
            ' Values go in table column order: code, name, amount, then both flags as literals
            ' built by Bit.
            Dim sqlComm As New SqlCommand("Insert Into " & frmParamtr.tblName & " values ( @Code, @Name, @Mab, " & Bit(chkBimeh.Checked) & ", " & Bit(chkMaliat.Checked) & " )", DBEMP)
            sqlComm.Parameters.AddWithValue("@Code", txtCode.Text)
            sqlComm.Parameters.AddWithValue("@Name", txtName.Text)
            sqlComm.Parameters.AddWithValue("@Mab", txtMab.ValueOfMoney)
            sqlComm.ExecuteNonQuery()
            frmParamtr.dt.Clear()
            ' Clearing and refilling the owner's table makes its grid show the new row.
            frmParamtr.sda.Fill(frmParamtr.dt)
            Return True
        Catch ex As SqlException
            Select Case ex.Number
                ' 2627 is SQL Server's unique key violation.
                Case 2627
                    MessageBox.ShowMessage(".کد و یا نام تکراری می باشد")
                    txtCode.Focus()
                Case Else
                    MessageBox.ShowMessage(ex.Number & ":" & ex.Message)
            End Select
            Return False
        End Try
    End Function
#End Region

#Region "Edit Record"
    Private Function EditRecord() As Boolean
        Try
            ' The row is matched on the owner's original code, since the code box is locked while
            ' editing.
            Dim sqlComm As New SqlCommand("Update " & frmParamtr.tblName & " Set " & frmParamtr.fldName & " = @Name, Mam_Mab = @Mab, Mam_Bimeh = " & Bit(chkBimeh.Checked) & ", Mam_Maliyat = " & Bit(chkMaliat.Checked) & " Where " & frmParamtr.fldCode & " = @Code", DBEMP)
            sqlComm.Parameters.AddWithValue("@Name", txtName.Text)
            sqlComm.Parameters.AddWithValue("@Mab", txtMab.ValueOfMoney)
            sqlComm.Parameters.AddWithValue("@Code", frmParamtr.code)
            sqlComm.ExecuteNonQuery()
            frmParamtr.dt.Clear()
            frmParamtr.sda.Fill(frmParamtr.dt)
            Return True
        Catch ex As SqlException
            Select Case ex.Number
                Case 2627
                    MessageBox.ShowMessage(".نام وارد شده، تکراری می باشد")
                    txtName.Focus()
                Case Else
                    MessageBox.ShowMessage(ex.Number & ":" & ex.Message)
            End Select
            Return False
        End Try
    End Function
#End Region

End Class
