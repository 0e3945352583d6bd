' Adds or edits one Moavghe row for a person, year and month, working against a parent empParamtr
' form that supplies a grid, a DataTable (dt) and an adapter (sda). When the parent's code is
' non-empty, Load fills the fields from the grid's current row and the matching dt row, and
' remembers the original key in pCode, pYear and pMon. OK validates the fields, then inserts or
' updates, refills the parent's dt and closes. The person code box can be filled from a popup
' picker or by typing, and leaving the box looks the name up in Personly.
Imports System.Data.SqlClient
Imports Component_Library
Imports Class_Library
Imports الماس

Public Class dlgEmpMoavaghe

    Private WithEvents frmParamtr As empParamtr

    ''' <summary>
    ''' Hold the key as it was loaded, so EditRecord's WHERE clause still finds the original row
    ''' after the user changes code, year or month. They are set only in edit mode.
    ''' </summary>
    Private pCode, pMon, pYear As String

    ''' <summary>
    ''' The parent is stored before InitializeComponent because Load and every save read the
    ''' parent's code, grid, dt and sda.
    ''' </summary>
    Sub New(ByVal Form As empParamtr)
        frmParamtr = Form
        InitializeComponent()
    End Sub

    Private Sub dlgEmpMoavaghe_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim dr() As DataRow
        ' A non-empty parent code means edit mode; btnOK_Click uses the same test to choose
        ' between update and insert.
        If frmParamtr.code <> "" Then
            ' The grid columns are read by position: 0 is year, 1 is month, 2 is code, 3 is name
            ' and 7 is the NobatKar value.
            txtPCode.Text = frmParamtr.grd.CurrentItem(2).ToString
            txtPName.Text = frmParamtr.grd.CurrentItem(3).ToString
            txtYear.Text = frmParamtr.grd.CurrentItem(0).ToString
            txtMon.Text = frmParamtr.grd.CurrentItem(1).ToString

            pCode = txtPCode.Text
            pYear = txtYear.Text
            pMon = txtMon.Text

            ' The filter puts the text in without quotes, so it relies on code, year and month
            ' being numeric. dr(0) expects at least one matching row.
            dr = frmParamtr.dt.Select("P_Code = " & txtPCode.Text & " and Mo_Year = " & txtYear.Text & " and Mo_Mon = " & txtMon.Text)
            txtNobatKar.Text = frmParamtr.grd.CurrentItem(7).ToString
            txtDrsadNobat.Text = dr(0).Item("Mo_DrsadNobat").ToString
            txtKarkrd.Text = dr(0).Item("Mo_Karkrd").ToString
            txtEzafkar.Text = dr(0).Item("Mo_Ezafkar").ToString
            txtShabKar.Text = dr(0).Item("Mo_ShabKar").ToString
            txtShrh.Text = dr(0).Item("Mo_Shrh").ToString
        End If


    End Sub

    ''' <summary>
    ''' Returns True only when every check passes. Each failing check shows a warning, focuses the
    ''' offending box and leaves through Exit Function, which returns the default False.
    ''' </summary>
    Private Function CheckInformation() As Boolean
        If txtPCode.Text = "" Then
            MessageBox.ShowMessage(".نام شخص را وارد نمایید", MessageBox.MessageDlgType.Warning)
            txtPCode.Focus()
            Exit Function
        End If
        ' An empty name with a code present means the lookup in txtPCode_Leave found no person.
        If txtPName.Text = "" Then
            MessageBox.ShowMessage("!کد شخص معتبر نمی باشد", MessageBox.MessageDlgType.Warning)
            txtPCode.Focus()
            Exit Function
        End If
        If txtYear.Text = "" Then
            MessageBox.ShowMessage(clsMessages.EnterX("سال"), MessageBox.MessageDlgType.Warning)
            txtYear.Focus()
            Exit Function
        End If
        ' VB converts the text to a number for this comparison, so "59" is rejected and "1402"
        ' passes.
        If txtYear.Text < 60 Then
            MessageBox.ShowMessage(clsMessages.NotValidX("سال"), MessageBox.MessageDlgType.Warning)
            txtYear.Focus()
            Exit Function
        End If
        If txtMon.Text = "" Then
            MessageBox.ShowMessage(clsMessages.EnterX("ماه"), MessageBox.MessageDlgType.Warning)
            txtMon.Focus()
            Exit Function
        End If
        ' Months outside 1 to 12 are rejected; "13" fails and "12" passes.
        If txtMon.Text < 1 OrElse txtMon.Text > 12 Then
            MessageBox.ShowMessage(clsMessages.NotValidX("ماه"), MessageBox.MessageDlgType.Warning)
            txtMon.Focus()
            Exit Function
        End If
        Return True
    End Function

    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If Not CheckInformation() Then
            Exit Sub
        End If
        If frmParamtr.code = "" Then
            If Not AddRecord() Then
                Exit Sub
            End If
        Else
            If Not EditRecord() Then
                Exit Sub
            End If
        End If
        Me.Close()
    End Sub

    Private Function AddRecord() As Boolean
        Try
            ' The code, year and month go into the key columns, and a second row for the same
            ' three values is reported through error 2627 below.
            Dim sc As New SqlCommand("Insert Into Moavghe (Mo_Year, Mo_Mon, Mo_Code, Mo_Karkrd, Mo_Ezafkar, Mo_ShabKar, Mo_NobatKar, Mo_DrsadNobat, Mo_Shrh) values ( " _
                                     & "@Year, @Mon, @Code, @Karkrd, " _
                                     & "@Ezafkar, @ShabKar, @NobatKar, " _
                                     & "@DrsadNobat, @Shrh)", clsGeneralModule.DBEMP)
            sc.Parameters.AddWithValue("@Year", txtYear.Text)
            sc.Parameters.AddWithValue("@Mon", txtMon.Text)
            sc.Parameters.AddWithValue("@Code", txtPCode.Text)
            ' Empty numeric boxes are sent as DBNull through IntParamValue, not as text.
            sc.Parameters.AddWithValue("@Karkrd", IntParamValue(txtKarkrd.Text))
            sc.Parameters.AddWithValue("@Ezafkar", IntParamValue(txtEzafkar.Text))
            sc.Parameters.AddWithValue("@ShabKar", IntParamValue(txtShabKar.Text))
            sc.Parameters.AddWithValue("@NobatKar", IntParamValue(txtNobatKar.Text))
            sc.Parameters.AddWithValue("@DrsadNobat", IntParamValue(txtDrsadNobat.Text))
            sc.Parameters.AddWithValue("@Shrh", txtShrh.Text)
            sc.ExecuteNonQuery()
            ' The parent's table is cleared and refilled from the database, so its grid shows the
            ' saved row.
            frmParamtr.dt.Clear()
            frmParamtr.sda.Fill(frmParamtr.dt)
            AddRecord = True
        Catch ex As SqlException
            ' SQL Server error 2627 is a unique key violation, so it is shown as a duplicate for
            ' this person, year and month. Any other error shows its number and message.
            Select Case ex.Number
                Case 2627
                    MessageBox.ShowMessage(".برای این شخص در این سال و ماه، اطلاعات معوقه وارد شده است", MessageBox.MessageDlgType.Warning)
                    txtPCode.Focus()
                Case Else
                    MessageBox.ShowMessage(ex.Number & ":" & ex.Message, MessageBox.MessageDlgType.Warning)
            End Select

            ' Returning False keeps the dialog open so the user can correct the input.
            AddRecord = False
        End Try
    End Function

    Private Function EditRecord() As Boolean
        Try
            ' The key columns are updated too, matched by the remembered original key; moving the
            ' row onto an existing key raises 2627.
            Dim sc As New SqlCommand("Update Moavghe Set Mo_Year = @Year, Mo_Mon = @Mon, Mo_Code = @Code" _
                                 & ", Mo_Karkrd = @Karkrd, Mo_Ezafkar = @Ezafkar" _
                                 & ", Mo_ShabKar = @ShabKar, Mo_NobatKar = @NobatKar" _
                                 & ", Mo_DrsadNobat = @DrsadNobat, Mo_Shrh = @Shrh" _
                                 & " Where Mo_Year = @pYear and Mo_Mon = @pMon and Mo_Code = @pCode", clsGeneralModule.DBEMP)
            sc.Parameters.AddWithValue("@Year", txtYear.Text)
            sc.Parameters.AddWithValue("@Mon", txtMon.Text)
            sc.Parameters.AddWithValue("@Code", txtPCode.Text)
            sc.Parameters.AddWithValue("@Karkrd", IntParamValue(txtKarkrd.Text))
            sc.Parameters.AddWithValue("@Ezafkar", IntParamValue(txtEzafkar.Text))
            sc.Parameters.AddWithValue("@ShabKar", IntParamValue(txtShabKar.Text))
            sc.Parameters.AddWithValue("@NobatKar", IntParamValue(txtNobatKar.Text))
            sc.Parameters.AddWithValue("@DrsadNobat", IntParamValue(txtDrsadNobat.Text))
            sc.Parameters.AddWithValue("@Shrh", txtShrh.Text)
            sc.Parameters.AddWithValue("@pYear", pYear)
            sc.Parameters.AddWithValue("@pMon", pMon)
            sc.Parameters.AddWithValue("@pCode", pCode)

            sc.ExecuteNonQuery()
            frmParamtr.dt.Clear()
            frmParamtr.sda.Fill(frmParamtr.dt)
            EditRecord = True
        Catch ex As SqlException
            Select Case ex.Number
                Case 2627
                    MessageBox.ShowMessage(".برای این شخص در این سال و ماه، اطلاعات معوقه وارد شده است", MessageBox.MessageDlgType.Warning)
                    txtPCode.Focus()
                Case Else
                    MessageBox.ShowMessage(ex.Number & ":" & ex.Message, MessageBox.MessageDlgType.Warning)
            End Select

            EditRecord = False
        End Try
    End Function

    ''' <summary>
    ''' Turns whatever IsNullTextInt gives into a parameter value. A result equal to "NULL" in any
    ''' letter case becomes DBNull.Value; any other result is passed as its string.
    ''' </summary>
    Private Function IntParamValue(ByVal text As String) As Object
        Dim value As String = CStr(IsNullTextInt(text))
        If String.Equals(value, "NULL", StringComparison.OrdinalIgnoreCase) Then
            Return DBNull.Value
        End If
        Return value
    End Function

#Region "---------------------------------------------Tarfer"
    ''' <summary>
    ''' A picker is created on each drop-down, and its Closed event fills the code and name.
    ''' </summary>
    Private WithEvents PopupPerson As dlgEmpMenuCode

    Private Sub txtPCode_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPCode.DropDown
        PopupPerson = New dlgEmpMenuCode(dlgEmpMenuCode.BankName.Person, txtPCode)
    End Sub

    Private Sub PopupPerson_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupPerson.Closed
        ' A pick is accepted only when it has a title. Tag is set to the code so the Leave handler
        ' won't look the same code up again.
        If PopupPerson.returnTitle <> "" Then
            txtPCode.Text = PopupPerson.returnCode
            txtPCode.Tag = PopupPerson.returnCode
            txtPName.Text = PopupPerson.returnTitle
        End If
        ' The picker is disposed after every close, whether or not a person was picked.
        PopupPerson.Dispose()
    End Sub

    Private Sub txtPCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPCode.Leave
        If txtPCode.Text = "" Then
            txtPCode.Tag = ""
            txtPName.Text = ""
        Else
            ' Tag holds the last code that was confirmed, so the lookup runs only when the typed
            ' code differs from it.
            If txtPCode.Text <> txtPCode.Tag Then
                ' Title is built as family name, a space, then the first name.
                Dim sc As New SqlCommand("SELECT P_Code AS Code, P_Family + ' ' + P_Name AS Title FROM Personly WHERE P_Code = @Code", clsGeneralModule.DBEMP)
                sc.Parameters.AddWithValue("@Code", txtPCode.Text)
                Dim dr As SqlDataReader
                dr = sc.ExecuteReader
                Try
                    ' Both fields are cleared before reading. If no row comes back, reading
                    ' dr("Title") throws, the empty Catch swallows it, and both stay empty for
                    ' CheckInformation to report.
                    txtPName.Text = ""
                    txtPCode.Tag = ""
                    dr.Read()
                    txtPName.Text = dr("Title")
                    txtPCode.Tag = dr("Code")
                Catch
                End Try
                ' The reader is closed so the connection it used is free for the next command.
                dr.Close()
            End If
        End If
    End Sub

#End Region
End Class
